Partial Class CaixaPDV
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ControlePagLabel As System.Windows.Forms.Label
        Dim CodigoPagLabel As System.Windows.Forms.Label
        Dim DescricaoPagLabel As System.Windows.Forms.Label
        Dim ValorEntraPagLabel As System.Windows.Forms.Label
        Dim ValorSaiPagLabel As System.Windows.Forms.Label
        Dim ValorSaldoPagLabel As System.Windows.Forms.Label
        Dim DescontosPagLabel As System.Windows.Forms.Label
        Dim GeraContaPagLabel As System.Windows.Forms.Label
        Dim PedidoVendaPagLabel As System.Windows.Forms.Label
        Dim StatusVendaPagLabel As System.Windows.Forms.Label
        Dim MaquinaPagLabel As System.Windows.Forms.Label
        Dim DataPagLabel As System.Windows.Forms.Label
        Dim HistoricoLabel As System.Windows.Forms.Label
        Dim CodigoBarrasProdLabel As System.Windows.Forms.Label
        Dim ProdutoProdLabel As System.Windows.Forms.Label
        Dim UNProdLabel As System.Windows.Forms.Label
        Dim QuantidadeProdLabel As System.Windows.Forms.Label
        Dim PrecoUntProdLabel As System.Windows.Forms.Label
        Dim PrecoTotalProdLabel As System.Windows.Forms.Label
        Dim VendedorProdLabel As System.Windows.Forms.Label
        Dim MarcaProdLabel As System.Windows.Forms.Label
        Dim CorProdLabel As System.Windows.Forms.Label
        Dim DescontoProdLabel As System.Windows.Forms.Label
        Dim TamanhoProdLabel As System.Windows.Forms.Label
        Dim PesoProdLabel As System.Windows.Forms.Label
        Dim LocalizacaoProdLabel As System.Windows.Forms.Label
        Dim QuantVarejoProdLabel As System.Windows.Forms.Label
        Dim QuantDepositoProdLabel As System.Windows.Forms.Label
        Dim DataProdLabel As System.Windows.Forms.Label
        Dim DescPercentualItemProdLabel As System.Windows.Forms.Label
        Dim TipoDeQuantidadeProdLabel As System.Windows.Forms.Label
        Dim CasasDecimaisProdLabel As System.Windows.Forms.Label
        Dim AliquotaProdLabel As System.Windows.Forms.Label
        Dim TributosProdLabel As System.Windows.Forms.Label
        Dim ImpostosProdLabel As System.Windows.Forms.Label
        Dim CaixaProdLabel As System.Windows.Forms.Label
        Dim FormaPagProdLabel As System.Windows.Forms.Label
        Dim UsuarioProdLabel As System.Windows.Forms.Label
        Dim TipoPrazoProdLabel As System.Windows.Forms.Label
        Dim StatusProdLabel As System.Windows.Forms.Label
        Dim DataCancelProdLabel As System.Windows.Forms.Label
        Dim TipoVendaProdLabel As System.Windows.Forms.Label
        Dim NItemProdLabel As System.Windows.Forms.Label
        Dim CodCliProdLabel As System.Windows.Forms.Label
        Dim PreSaldoProdLabel As System.Windows.Forms.Label
        Dim QtdAtualEstoqueProdLabel As System.Windows.Forms.Label
        Dim VolumesVendaProdLabel As System.Windows.Forms.Label
        Dim PedidoVendaProdutoLabel As System.Windows.Forms.Label
        Dim ControleProdutoLabel As System.Windows.Forms.Label
        Dim ValorLiquidoProdLabel As System.Windows.Forms.Label
        Dim CustoMedioEstoqueProdLabel As System.Windows.Forms.Label
        Dim MargemMediaLucroEstoqueProdLabel As System.Windows.Forms.Label
        Dim ServicoVendaProdLabel As System.Windows.Forms.Label
        Dim PrUnitCustoProdLabel As System.Windows.Forms.Label
        Dim PrTotalCustoProdLabel As System.Windows.Forms.Label
        Dim MargemLucroProdLabel As System.Windows.Forms.Label
        Dim LucroRealProdLabel As System.Windows.Forms.Label
        Dim IdFornecedorLabel As System.Windows.Forms.Label
        Dim NomeFornecedorProdLabel As System.Windows.Forms.Label
        Dim GrupoProdLabel As System.Windows.Forms.Label
        Dim SubGrupoProdLabel As System.Windows.Forms.Label
        Dim PedidoVendaLabel As System.Windows.Forms.Label
        Dim SituacaoPagLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelSaida = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CheckBoxFILTROOPCIONALREDE = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelVenda2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LabelAbert = New System.Windows.Forms.Label()
        Me.CheckBoxBloqueia = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LabelVCaixa = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ControlePagTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PAGAMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.CodigoPagTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoPagTextBox = New System.Windows.Forms.TextBox()
        Me.ValorEntraPagTextBox = New System.Windows.Forms.TextBox()
        Me.ValorSaiPagTextBox = New System.Windows.Forms.TextBox()
        Me.ValorSaldoPagTextBox = New System.Windows.Forms.TextBox()
        Me.DescontosPagTextBox = New System.Windows.Forms.TextBox()
        Me.GeraContaPagCheckBox = New System.Windows.Forms.CheckBox()
        Me.PedidoVendaPagTextBox = New System.Windows.Forms.TextBox()
        Me.StatusVendaPagTextBox = New System.Windows.Forms.TextBox()
        Me.MaquinaPagTextBox = New System.Windows.Forms.TextBox()
        Me.DataPagMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.HistoricoTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PAGAMENTOSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoOperacaoPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelRec = New System.Windows.Forms.Label()
        Me.LabelVendas = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.LabelTotPrazo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5TotVista = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelVendaVista = New System.Windows.Forms.Label()
        Me.LabelVendaPrazo = New System.Windows.Forms.Label()
        Me.LabelRecVista = New System.Windows.Forms.Label()
        Me.LabelRecPrazo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SituacaoPagTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoBarrasProdTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PRODUTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdutoProdTextBox = New System.Windows.Forms.TextBox()
        Me.UNProdTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadeProdTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoUntProdTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoTotalProdTextBox = New System.Windows.Forms.TextBox()
        Me.VendedorProdTextBox = New System.Windows.Forms.TextBox()
        Me.MarcaProdTextBox = New System.Windows.Forms.TextBox()
        Me.CorProdTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoProdTextBox = New System.Windows.Forms.TextBox()
        Me.TamanhoProdTextBox = New System.Windows.Forms.TextBox()
        Me.PesoProdTextBox = New System.Windows.Forms.TextBox()
        Me.LocalizacaoProdTextBox = New System.Windows.Forms.TextBox()
        Me.QuantVarejoProdTextBox = New System.Windows.Forms.TextBox()
        Me.QuantDepositoProdTextBox = New System.Windows.Forms.TextBox()
        Me.DataProdMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.DescPercentualItemProdTextBox = New System.Windows.Forms.TextBox()
        Me.TipoDeQuantidadeProdTextBox = New System.Windows.Forms.TextBox()
        Me.CasasDecimaisProdTextBox = New System.Windows.Forms.TextBox()
        Me.AliquotaProdTextBox = New System.Windows.Forms.TextBox()
        Me.TributosProdTextBox = New System.Windows.Forms.TextBox()
        Me.ImpostosProdTextBox = New System.Windows.Forms.TextBox()
        Me.CaixaProdTextBox = New System.Windows.Forms.TextBox()
        Me.FormaPagProdTextBox = New System.Windows.Forms.TextBox()
        Me.UsuarioProdTextBox = New System.Windows.Forms.TextBox()
        Me.TipoPrazoProdTextBox = New System.Windows.Forms.TextBox()
        Me.StatusProdTextBox = New System.Windows.Forms.TextBox()
        Me.DataCancelProdMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TipoVendaProdTextBox = New System.Windows.Forms.TextBox()
        Me.NItemProdTextBox = New System.Windows.Forms.TextBox()
        Me.CodCliProdTextBox = New System.Windows.Forms.TextBox()
        Me.PreSaldoProdTextBox = New System.Windows.Forms.TextBox()
        Me.QtdAtualEstoqueProdTextBox = New System.Windows.Forms.TextBox()
        Me.VolumesVendaProdTextBox = New System.Windows.Forms.TextBox()
        Me.PedidoVendaProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.ControleProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorLiquidoProdTextBox = New System.Windows.Forms.TextBox()
        Me.CustoMedioEstoqueProdTextBox = New System.Windows.Forms.TextBox()
        Me.MargemMediaLucroEstoqueProdTextBox = New System.Windows.Forms.TextBox()
        Me.ServicoVendaProdTextBox = New System.Windows.Forms.TextBox()
        Me.PrUnitCustoProdTextBox = New System.Windows.Forms.TextBox()
        Me.PrTotalCustoProdTextBox = New System.Windows.Forms.TextBox()
        Me.MargemLucroProdTextBox = New System.Windows.Forms.TextBox()
        Me.LucroRealProdTextBox = New System.Windows.Forms.TextBox()
        Me.IdFornecedorTextBox = New System.Windows.Forms.TextBox()
        Me.NomeFornecedorProdTextBox = New System.Windows.Forms.TextBox()
        Me.GrupoProdTextBox = New System.Windows.Forms.TextBox()
        Me.SubGrupoProdTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PRODUTOSDataGridView = New System.Windows.Forms.DataGridView()
        Me.nItemProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorLiquidoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaixaProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormaPagProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsuarioProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoPrazoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCancelProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoVendaProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodCliProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreSaldoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServicoVendaProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrUnitCustoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrTotalCustoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MargemLucroProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LucroRealProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PedidoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusVendaOrcPreVendaTextBox = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TipoOperacaoPagTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_VENDA_PRODUTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PRODUTOSTableAdapter()
        Me.TAB_VENDATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDATableAdapter()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EDITARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXIBIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecarregaCaixaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ControlePagLabel = New System.Windows.Forms.Label()
        CodigoPagLabel = New System.Windows.Forms.Label()
        DescricaoPagLabel = New System.Windows.Forms.Label()
        ValorEntraPagLabel = New System.Windows.Forms.Label()
        ValorSaiPagLabel = New System.Windows.Forms.Label()
        ValorSaldoPagLabel = New System.Windows.Forms.Label()
        DescontosPagLabel = New System.Windows.Forms.Label()
        GeraContaPagLabel = New System.Windows.Forms.Label()
        PedidoVendaPagLabel = New System.Windows.Forms.Label()
        StatusVendaPagLabel = New System.Windows.Forms.Label()
        MaquinaPagLabel = New System.Windows.Forms.Label()
        DataPagLabel = New System.Windows.Forms.Label()
        HistoricoLabel = New System.Windows.Forms.Label()
        CodigoBarrasProdLabel = New System.Windows.Forms.Label()
        ProdutoProdLabel = New System.Windows.Forms.Label()
        UNProdLabel = New System.Windows.Forms.Label()
        QuantidadeProdLabel = New System.Windows.Forms.Label()
        PrecoUntProdLabel = New System.Windows.Forms.Label()
        PrecoTotalProdLabel = New System.Windows.Forms.Label()
        VendedorProdLabel = New System.Windows.Forms.Label()
        MarcaProdLabel = New System.Windows.Forms.Label()
        CorProdLabel = New System.Windows.Forms.Label()
        DescontoProdLabel = New System.Windows.Forms.Label()
        TamanhoProdLabel = New System.Windows.Forms.Label()
        PesoProdLabel = New System.Windows.Forms.Label()
        LocalizacaoProdLabel = New System.Windows.Forms.Label()
        QuantVarejoProdLabel = New System.Windows.Forms.Label()
        QuantDepositoProdLabel = New System.Windows.Forms.Label()
        DataProdLabel = New System.Windows.Forms.Label()
        DescPercentualItemProdLabel = New System.Windows.Forms.Label()
        TipoDeQuantidadeProdLabel = New System.Windows.Forms.Label()
        CasasDecimaisProdLabel = New System.Windows.Forms.Label()
        AliquotaProdLabel = New System.Windows.Forms.Label()
        TributosProdLabel = New System.Windows.Forms.Label()
        ImpostosProdLabel = New System.Windows.Forms.Label()
        CaixaProdLabel = New System.Windows.Forms.Label()
        FormaPagProdLabel = New System.Windows.Forms.Label()
        UsuarioProdLabel = New System.Windows.Forms.Label()
        TipoPrazoProdLabel = New System.Windows.Forms.Label()
        StatusProdLabel = New System.Windows.Forms.Label()
        DataCancelProdLabel = New System.Windows.Forms.Label()
        TipoVendaProdLabel = New System.Windows.Forms.Label()
        NItemProdLabel = New System.Windows.Forms.Label()
        CodCliProdLabel = New System.Windows.Forms.Label()
        PreSaldoProdLabel = New System.Windows.Forms.Label()
        QtdAtualEstoqueProdLabel = New System.Windows.Forms.Label()
        VolumesVendaProdLabel = New System.Windows.Forms.Label()
        PedidoVendaProdutoLabel = New System.Windows.Forms.Label()
        ControleProdutoLabel = New System.Windows.Forms.Label()
        ValorLiquidoProdLabel = New System.Windows.Forms.Label()
        CustoMedioEstoqueProdLabel = New System.Windows.Forms.Label()
        MargemMediaLucroEstoqueProdLabel = New System.Windows.Forms.Label()
        ServicoVendaProdLabel = New System.Windows.Forms.Label()
        PrUnitCustoProdLabel = New System.Windows.Forms.Label()
        PrTotalCustoProdLabel = New System.Windows.Forms.Label()
        MargemLucroProdLabel = New System.Windows.Forms.Label()
        LucroRealProdLabel = New System.Windows.Forms.Label()
        IdFornecedorLabel = New System.Windows.Forms.Label()
        NomeFornecedorProdLabel = New System.Windows.Forms.Label()
        GrupoProdLabel = New System.Windows.Forms.Label()
        SubGrupoProdLabel = New System.Windows.Forms.Label()
        PedidoVendaLabel = New System.Windows.Forms.Label()
        SituacaoPagLabel = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ControlePagLabel
        '
        ControlePagLabel.AutoSize = True
        ControlePagLabel.Location = New System.Drawing.Point(18, 43)
        ControlePagLabel.Name = "ControlePagLabel"
        ControlePagLabel.Size = New System.Drawing.Size(81, 15)
        ControlePagLabel.TabIndex = 0
        ControlePagLabel.Text = "Controle Pag:"
        '
        'CodigoPagLabel
        '
        CodigoPagLabel.AutoSize = True
        CodigoPagLabel.Location = New System.Drawing.Point(18, 72)
        CodigoPagLabel.Name = "CodigoPagLabel"
        CodigoPagLabel.Size = New System.Drawing.Size(71, 15)
        CodigoPagLabel.TabIndex = 2
        CodigoPagLabel.Text = "Codigo Pag:"
        '
        'DescricaoPagLabel
        '
        DescricaoPagLabel.AutoSize = True
        DescricaoPagLabel.Location = New System.Drawing.Point(18, 101)
        DescricaoPagLabel.Name = "DescricaoPagLabel"
        DescricaoPagLabel.Size = New System.Drawing.Size(87, 15)
        DescricaoPagLabel.TabIndex = 4
        DescricaoPagLabel.Text = "Descricao Pag:"
        '
        'ValorEntraPagLabel
        '
        ValorEntraPagLabel.AutoSize = True
        ValorEntraPagLabel.Location = New System.Drawing.Point(18, 130)
        ValorEntraPagLabel.Name = "ValorEntraPagLabel"
        ValorEntraPagLabel.Size = New System.Drawing.Size(93, 15)
        ValorEntraPagLabel.TabIndex = 6
        ValorEntraPagLabel.Text = "Valor Entra Pag:"
        '
        'ValorSaiPagLabel
        '
        ValorSaiPagLabel.AutoSize = True
        ValorSaiPagLabel.Location = New System.Drawing.Point(18, 159)
        ValorSaiPagLabel.Name = "ValorSaiPagLabel"
        ValorSaiPagLabel.Size = New System.Drawing.Size(80, 15)
        ValorSaiPagLabel.TabIndex = 8
        ValorSaiPagLabel.Text = "Valor Sai Pag:"
        '
        'ValorSaldoPagLabel
        '
        ValorSaldoPagLabel.AutoSize = True
        ValorSaldoPagLabel.Location = New System.Drawing.Point(18, 188)
        ValorSaldoPagLabel.Name = "ValorSaldoPagLabel"
        ValorSaldoPagLabel.Size = New System.Drawing.Size(94, 15)
        ValorSaldoPagLabel.TabIndex = 10
        ValorSaldoPagLabel.Text = "Valor Saldo Pag:"
        '
        'DescontosPagLabel
        '
        DescontosPagLabel.AutoSize = True
        DescontosPagLabel.Location = New System.Drawing.Point(18, 217)
        DescontosPagLabel.Name = "DescontosPagLabel"
        DescontosPagLabel.Size = New System.Drawing.Size(91, 15)
        DescontosPagLabel.TabIndex = 12
        DescontosPagLabel.Text = "Descontos Pag:"
        '
        'GeraContaPagLabel
        '
        GeraContaPagLabel.AutoSize = True
        GeraContaPagLabel.Location = New System.Drawing.Point(18, 248)
        GeraContaPagLabel.Name = "GeraContaPagLabel"
        GeraContaPagLabel.Size = New System.Drawing.Size(95, 15)
        GeraContaPagLabel.TabIndex = 14
        GeraContaPagLabel.Text = "Gera Conta Pag:"
        '
        'PedidoVendaPagLabel
        '
        PedidoVendaPagLabel.AutoSize = True
        PedidoVendaPagLabel.Location = New System.Drawing.Point(18, 276)
        PedidoVendaPagLabel.Name = "PedidoVendaPagLabel"
        PedidoVendaPagLabel.Size = New System.Drawing.Size(108, 15)
        PedidoVendaPagLabel.TabIndex = 16
        PedidoVendaPagLabel.Text = "Pedido Venda Pag:"
        '
        'StatusVendaPagLabel
        '
        StatusVendaPagLabel.AutoSize = True
        StatusVendaPagLabel.Location = New System.Drawing.Point(18, 305)
        StatusVendaPagLabel.Name = "StatusVendaPagLabel"
        StatusVendaPagLabel.Size = New System.Drawing.Size(105, 15)
        StatusVendaPagLabel.TabIndex = 18
        StatusVendaPagLabel.Text = "Status Venda Pag:"
        '
        'MaquinaPagLabel
        '
        MaquinaPagLabel.AutoSize = True
        MaquinaPagLabel.Location = New System.Drawing.Point(18, 334)
        MaquinaPagLabel.Name = "MaquinaPagLabel"
        MaquinaPagLabel.Size = New System.Drawing.Size(80, 15)
        MaquinaPagLabel.TabIndex = 20
        MaquinaPagLabel.Text = "Maquina Pag:"
        '
        'DataPagLabel
        '
        DataPagLabel.AutoSize = True
        DataPagLabel.Location = New System.Drawing.Point(18, 363)
        DataPagLabel.Name = "DataPagLabel"
        DataPagLabel.Size = New System.Drawing.Size(59, 15)
        DataPagLabel.TabIndex = 22
        DataPagLabel.Text = "Data Pag:"
        '
        'HistoricoLabel
        '
        HistoricoLabel.AutoSize = True
        HistoricoLabel.Location = New System.Drawing.Point(18, 392)
        HistoricoLabel.Name = "HistoricoLabel"
        HistoricoLabel.Size = New System.Drawing.Size(60, 15)
        HistoricoLabel.TabIndex = 24
        HistoricoLabel.Text = "Historico:"
        '
        'CodigoBarrasProdLabel
        '
        CodigoBarrasProdLabel.AutoSize = True
        CodigoBarrasProdLabel.Location = New System.Drawing.Point(21, 34)
        CodigoBarrasProdLabel.Name = "CodigoBarrasProdLabel"
        CodigoBarrasProdLabel.Size = New System.Drawing.Size(115, 15)
        CodigoBarrasProdLabel.TabIndex = 0
        CodigoBarrasProdLabel.Text = "Codigo Barras Prod:"
        '
        'ProdutoProdLabel
        '
        ProdutoProdLabel.AutoSize = True
        ProdutoProdLabel.Location = New System.Drawing.Point(21, 63)
        ProdutoProdLabel.Name = "ProdutoProdLabel"
        ProdutoProdLabel.Size = New System.Drawing.Size(84, 15)
        ProdutoProdLabel.TabIndex = 2
        ProdutoProdLabel.Text = "Produto Prod:"
        '
        'UNProdLabel
        '
        UNProdLabel.AutoSize = True
        UNProdLabel.Location = New System.Drawing.Point(21, 92)
        UNProdLabel.Name = "UNProdLabel"
        UNProdLabel.Size = New System.Drawing.Size(54, 15)
        UNProdLabel.TabIndex = 4
        UNProdLabel.Text = "UNProd:"
        '
        'QuantidadeProdLabel
        '
        QuantidadeProdLabel.AutoSize = True
        QuantidadeProdLabel.Location = New System.Drawing.Point(21, 121)
        QuantidadeProdLabel.Name = "QuantidadeProdLabel"
        QuantidadeProdLabel.Size = New System.Drawing.Size(103, 15)
        QuantidadeProdLabel.TabIndex = 6
        QuantidadeProdLabel.Text = "Quantidade Prod:"
        '
        'PrecoUntProdLabel
        '
        PrecoUntProdLabel.AutoSize = True
        PrecoUntProdLabel.Location = New System.Drawing.Point(21, 150)
        PrecoUntProdLabel.Name = "PrecoUntProdLabel"
        PrecoUntProdLabel.Size = New System.Drawing.Size(95, 15)
        PrecoUntProdLabel.TabIndex = 8
        PrecoUntProdLabel.Text = "Preco Unt Prod:"
        '
        'PrecoTotalProdLabel
        '
        PrecoTotalProdLabel.AutoSize = True
        PrecoTotalProdLabel.Location = New System.Drawing.Point(21, 179)
        PrecoTotalProdLabel.Name = "PrecoTotalProdLabel"
        PrecoTotalProdLabel.Size = New System.Drawing.Size(101, 15)
        PrecoTotalProdLabel.TabIndex = 10
        PrecoTotalProdLabel.Text = "Preco Total Prod:"
        '
        'VendedorProdLabel
        '
        VendedorProdLabel.AutoSize = True
        VendedorProdLabel.Location = New System.Drawing.Point(21, 208)
        VendedorProdLabel.Name = "VendedorProdLabel"
        VendedorProdLabel.Size = New System.Drawing.Size(93, 15)
        VendedorProdLabel.TabIndex = 12
        VendedorProdLabel.Text = "Vendedor Prod:"
        '
        'MarcaProdLabel
        '
        MarcaProdLabel.AutoSize = True
        MarcaProdLabel.Location = New System.Drawing.Point(21, 237)
        MarcaProdLabel.Name = "MarcaProdLabel"
        MarcaProdLabel.Size = New System.Drawing.Size(73, 15)
        MarcaProdLabel.TabIndex = 14
        MarcaProdLabel.Text = "Marca Prod:"
        '
        'CorProdLabel
        '
        CorProdLabel.AutoSize = True
        CorProdLabel.Location = New System.Drawing.Point(21, 266)
        CorProdLabel.Name = "CorProdLabel"
        CorProdLabel.Size = New System.Drawing.Size(58, 15)
        CorProdLabel.TabIndex = 16
        CorProdLabel.Text = "Cor Prod:"
        '
        'DescontoProdLabel
        '
        DescontoProdLabel.AutoSize = True
        DescontoProdLabel.Location = New System.Drawing.Point(21, 295)
        DescontoProdLabel.Name = "DescontoProdLabel"
        DescontoProdLabel.Size = New System.Drawing.Size(92, 15)
        DescontoProdLabel.TabIndex = 18
        DescontoProdLabel.Text = "Desconto Prod:"
        '
        'TamanhoProdLabel
        '
        TamanhoProdLabel.AutoSize = True
        TamanhoProdLabel.Location = New System.Drawing.Point(21, 324)
        TamanhoProdLabel.Name = "TamanhoProdLabel"
        TamanhoProdLabel.Size = New System.Drawing.Size(89, 15)
        TamanhoProdLabel.TabIndex = 20
        TamanhoProdLabel.Text = "Tamanho Prod:"
        '
        'PesoProdLabel
        '
        PesoProdLabel.AutoSize = True
        PesoProdLabel.Location = New System.Drawing.Point(21, 353)
        PesoProdLabel.Name = "PesoProdLabel"
        PesoProdLabel.Size = New System.Drawing.Size(65, 15)
        PesoProdLabel.TabIndex = 22
        PesoProdLabel.Text = "Peso Prod:"
        '
        'LocalizacaoProdLabel
        '
        LocalizacaoProdLabel.AutoSize = True
        LocalizacaoProdLabel.Location = New System.Drawing.Point(21, 382)
        LocalizacaoProdLabel.Name = "LocalizacaoProdLabel"
        LocalizacaoProdLabel.Size = New System.Drawing.Size(101, 15)
        LocalizacaoProdLabel.TabIndex = 24
        LocalizacaoProdLabel.Text = "Localizacao Prod:"
        '
        'QuantVarejoProdLabel
        '
        QuantVarejoProdLabel.AutoSize = True
        QuantVarejoProdLabel.Location = New System.Drawing.Point(21, 411)
        QuantVarejoProdLabel.Name = "QuantVarejoProdLabel"
        QuantVarejoProdLabel.Size = New System.Drawing.Size(111, 15)
        QuantVarejoProdLabel.TabIndex = 26
        QuantVarejoProdLabel.Text = "Quant Varejo Prod:"
        '
        'QuantDepositoProdLabel
        '
        QuantDepositoProdLabel.AutoSize = True
        QuantDepositoProdLabel.Location = New System.Drawing.Point(21, 440)
        QuantDepositoProdLabel.Name = "QuantDepositoProdLabel"
        QuantDepositoProdLabel.Size = New System.Drawing.Size(126, 15)
        QuantDepositoProdLabel.TabIndex = 28
        QuantDepositoProdLabel.Text = "Quant Deposito Prod:"
        '
        'DataProdLabel
        '
        DataProdLabel.AutoSize = True
        DataProdLabel.Location = New System.Drawing.Point(21, 469)
        DataProdLabel.Name = "DataProdLabel"
        DataProdLabel.Size = New System.Drawing.Size(65, 15)
        DataProdLabel.TabIndex = 30
        DataProdLabel.Text = "Data Prod:"
        '
        'DescPercentualItemProdLabel
        '
        DescPercentualItemProdLabel.AutoSize = True
        DescPercentualItemProdLabel.Location = New System.Drawing.Point(21, 498)
        DescPercentualItemProdLabel.Name = "DescPercentualItemProdLabel"
        DescPercentualItemProdLabel.Size = New System.Drawing.Size(159, 15)
        DescPercentualItemProdLabel.TabIndex = 32
        DescPercentualItemProdLabel.Text = "Desc Percentual Item Prod:"
        '
        'TipoDeQuantidadeProdLabel
        '
        TipoDeQuantidadeProdLabel.AutoSize = True
        TipoDeQuantidadeProdLabel.Location = New System.Drawing.Point(21, 527)
        TipoDeQuantidadeProdLabel.Name = "TipoDeQuantidadeProdLabel"
        TipoDeQuantidadeProdLabel.Size = New System.Drawing.Size(149, 15)
        TipoDeQuantidadeProdLabel.TabIndex = 34
        TipoDeQuantidadeProdLabel.Text = "Tipo De Quantidade Prod:"
        '
        'CasasDecimaisProdLabel
        '
        CasasDecimaisProdLabel.AutoSize = True
        CasasDecimaisProdLabel.Location = New System.Drawing.Point(21, 556)
        CasasDecimaisProdLabel.Name = "CasasDecimaisProdLabel"
        CasasDecimaisProdLabel.Size = New System.Drawing.Size(121, 15)
        CasasDecimaisProdLabel.TabIndex = 36
        CasasDecimaisProdLabel.Text = "Casas Decimais Prod:"
        '
        'AliquotaProdLabel
        '
        AliquotaProdLabel.AutoSize = True
        AliquotaProdLabel.Location = New System.Drawing.Point(21, 585)
        AliquotaProdLabel.Name = "AliquotaProdLabel"
        AliquotaProdLabel.Size = New System.Drawing.Size(85, 15)
        AliquotaProdLabel.TabIndex = 38
        AliquotaProdLabel.Text = "Aliquota Prod:"
        '
        'TributosProdLabel
        '
        TributosProdLabel.AutoSize = True
        TributosProdLabel.Location = New System.Drawing.Point(21, 614)
        TributosProdLabel.Name = "TributosProdLabel"
        TributosProdLabel.Size = New System.Drawing.Size(84, 15)
        TributosProdLabel.TabIndex = 40
        TributosProdLabel.Text = "Tributos Prod:"
        '
        'ImpostosProdLabel
        '
        ImpostosProdLabel.AutoSize = True
        ImpostosProdLabel.Location = New System.Drawing.Point(21, 643)
        ImpostosProdLabel.Name = "ImpostosProdLabel"
        ImpostosProdLabel.Size = New System.Drawing.Size(90, 15)
        ImpostosProdLabel.TabIndex = 42
        ImpostosProdLabel.Text = "Impostos Prod:"
        '
        'CaixaProdLabel
        '
        CaixaProdLabel.AutoSize = True
        CaixaProdLabel.Location = New System.Drawing.Point(21, 672)
        CaixaProdLabel.Name = "CaixaProdLabel"
        CaixaProdLabel.Size = New System.Drawing.Size(68, 15)
        CaixaProdLabel.TabIndex = 44
        CaixaProdLabel.Text = "Caixa Prod:"
        '
        'FormaPagProdLabel
        '
        FormaPagProdLabel.AutoSize = True
        FormaPagProdLabel.Location = New System.Drawing.Point(21, 701)
        FormaPagProdLabel.Name = "FormaPagProdLabel"
        FormaPagProdLabel.Size = New System.Drawing.Size(97, 15)
        FormaPagProdLabel.TabIndex = 46
        FormaPagProdLabel.Text = "Forma Pag Prod:"
        '
        'UsuarioProdLabel
        '
        UsuarioProdLabel.AutoSize = True
        UsuarioProdLabel.Location = New System.Drawing.Point(21, 730)
        UsuarioProdLabel.Name = "UsuarioProdLabel"
        UsuarioProdLabel.Size = New System.Drawing.Size(81, 15)
        UsuarioProdLabel.TabIndex = 48
        UsuarioProdLabel.Text = "Usuario Prod:"
        '
        'TipoPrazoProdLabel
        '
        TipoPrazoProdLabel.AutoSize = True
        TipoPrazoProdLabel.Location = New System.Drawing.Point(21, 759)
        TipoPrazoProdLabel.Name = "TipoPrazoProdLabel"
        TipoPrazoProdLabel.Size = New System.Drawing.Size(97, 15)
        TipoPrazoProdLabel.TabIndex = 50
        TipoPrazoProdLabel.Text = "Tipo Prazo Prod:"
        '
        'StatusProdLabel
        '
        StatusProdLabel.AutoSize = True
        StatusProdLabel.Location = New System.Drawing.Point(21, 788)
        StatusProdLabel.Name = "StatusProdLabel"
        StatusProdLabel.Size = New System.Drawing.Size(74, 15)
        StatusProdLabel.TabIndex = 52
        StatusProdLabel.Text = "Status Prod:"
        '
        'DataCancelProdLabel
        '
        DataCancelProdLabel.AutoSize = True
        DataCancelProdLabel.Location = New System.Drawing.Point(21, 817)
        DataCancelProdLabel.Name = "DataCancelProdLabel"
        DataCancelProdLabel.Size = New System.Drawing.Size(104, 15)
        DataCancelProdLabel.TabIndex = 54
        DataCancelProdLabel.Text = "Data Cancel Prod:"
        '
        'TipoVendaProdLabel
        '
        TipoVendaProdLabel.AutoSize = True
        TipoVendaProdLabel.Location = New System.Drawing.Point(21, 846)
        TipoVendaProdLabel.Name = "TipoVendaProdLabel"
        TipoVendaProdLabel.Size = New System.Drawing.Size(100, 15)
        TipoVendaProdLabel.TabIndex = 56
        TipoVendaProdLabel.Text = "Tipo Venda Prod:"
        '
        'NItemProdLabel
        '
        NItemProdLabel.AutoSize = True
        NItemProdLabel.Location = New System.Drawing.Point(21, 875)
        NItemProdLabel.Name = "NItemProdLabel"
        NItemProdLabel.Size = New System.Drawing.Size(76, 15)
        NItemProdLabel.TabIndex = 58
        NItemProdLabel.Text = "n Item Prod:"
        '
        'CodCliProdLabel
        '
        CodCliProdLabel.AutoSize = True
        CodCliProdLabel.Location = New System.Drawing.Point(21, 904)
        CodCliProdLabel.Name = "CodCliProdLabel"
        CodCliProdLabel.Size = New System.Drawing.Size(76, 15)
        CodCliProdLabel.TabIndex = 60
        CodCliProdLabel.Text = "Cod Cli Prod:"
        '
        'PreSaldoProdLabel
        '
        PreSaldoProdLabel.AutoSize = True
        PreSaldoProdLabel.Location = New System.Drawing.Point(21, 933)
        PreSaldoProdLabel.Name = "PreSaldoProdLabel"
        PreSaldoProdLabel.Size = New System.Drawing.Size(91, 15)
        PreSaldoProdLabel.TabIndex = 62
        PreSaldoProdLabel.Text = "Pre Saldo Prod:"
        '
        'QtdAtualEstoqueProdLabel
        '
        QtdAtualEstoqueProdLabel.AutoSize = True
        QtdAtualEstoqueProdLabel.Location = New System.Drawing.Point(21, 962)
        QtdAtualEstoqueProdLabel.Name = "QtdAtualEstoqueProdLabel"
        QtdAtualEstoqueProdLabel.Size = New System.Drawing.Size(139, 15)
        QtdAtualEstoqueProdLabel.TabIndex = 64
        QtdAtualEstoqueProdLabel.Text = "Qtd Atual Estoque Prod:"
        '
        'VolumesVendaProdLabel
        '
        VolumesVendaProdLabel.AutoSize = True
        VolumesVendaProdLabel.Location = New System.Drawing.Point(21, 991)
        VolumesVendaProdLabel.Name = "VolumesVendaProdLabel"
        VolumesVendaProdLabel.Size = New System.Drawing.Size(123, 15)
        VolumesVendaProdLabel.TabIndex = 66
        VolumesVendaProdLabel.Text = "Volumes Venda Prod:"
        '
        'PedidoVendaProdutoLabel
        '
        PedidoVendaProdutoLabel.AutoSize = True
        PedidoVendaProdutoLabel.Location = New System.Drawing.Point(21, 1020)
        PedidoVendaProdutoLabel.Name = "PedidoVendaProdutoLabel"
        PedidoVendaProdutoLabel.Size = New System.Drawing.Size(133, 15)
        PedidoVendaProdutoLabel.TabIndex = 68
        PedidoVendaProdutoLabel.Text = "Pedido Venda Produto:"
        '
        'ControleProdutoLabel
        '
        ControleProdutoLabel.AutoSize = True
        ControleProdutoLabel.Location = New System.Drawing.Point(21, 1049)
        ControleProdutoLabel.Name = "ControleProdutoLabel"
        ControleProdutoLabel.Size = New System.Drawing.Size(106, 15)
        ControleProdutoLabel.TabIndex = 70
        ControleProdutoLabel.Text = "Controle Produto:"
        '
        'ValorLiquidoProdLabel
        '
        ValorLiquidoProdLabel.AutoSize = True
        ValorLiquidoProdLabel.Location = New System.Drawing.Point(21, 1078)
        ValorLiquidoProdLabel.Name = "ValorLiquidoProdLabel"
        ValorLiquidoProdLabel.Size = New System.Drawing.Size(110, 15)
        ValorLiquidoProdLabel.TabIndex = 72
        ValorLiquidoProdLabel.Text = "Valor Liquido Prod:"
        '
        'CustoMedioEstoqueProdLabel
        '
        CustoMedioEstoqueProdLabel.AutoSize = True
        CustoMedioEstoqueProdLabel.Location = New System.Drawing.Point(21, 1107)
        CustoMedioEstoqueProdLabel.Name = "CustoMedioEstoqueProdLabel"
        CustoMedioEstoqueProdLabel.Size = New System.Drawing.Size(155, 15)
        CustoMedioEstoqueProdLabel.TabIndex = 74
        CustoMedioEstoqueProdLabel.Text = "Custo Medio Estoque Prod:"
        '
        'MargemMediaLucroEstoqueProdLabel
        '
        MargemMediaLucroEstoqueProdLabel.AutoSize = True
        MargemMediaLucroEstoqueProdLabel.Location = New System.Drawing.Point(21, 1136)
        MargemMediaLucroEstoqueProdLabel.Name = "MargemMediaLucroEstoqueProdLabel"
        MargemMediaLucroEstoqueProdLabel.Size = New System.Drawing.Size(204, 15)
        MargemMediaLucroEstoqueProdLabel.TabIndex = 76
        MargemMediaLucroEstoqueProdLabel.Text = "Margem Media Lucro Estoque Prod:"
        '
        'ServicoVendaProdLabel
        '
        ServicoVendaProdLabel.AutoSize = True
        ServicoVendaProdLabel.Location = New System.Drawing.Point(21, 1165)
        ServicoVendaProdLabel.Name = "ServicoVendaProdLabel"
        ServicoVendaProdLabel.Size = New System.Drawing.Size(118, 15)
        ServicoVendaProdLabel.TabIndex = 78
        ServicoVendaProdLabel.Text = "Servico Venda Prod:"
        '
        'PrUnitCustoProdLabel
        '
        PrUnitCustoProdLabel.AutoSize = True
        PrUnitCustoProdLabel.Location = New System.Drawing.Point(21, 1194)
        PrUnitCustoProdLabel.Name = "PrUnitCustoProdLabel"
        PrUnitCustoProdLabel.Size = New System.Drawing.Size(112, 15)
        PrUnitCustoProdLabel.TabIndex = 80
        PrUnitCustoProdLabel.Text = "Pr Unit Custo Prod:"
        '
        'PrTotalCustoProdLabel
        '
        PrTotalCustoProdLabel.AutoSize = True
        PrTotalCustoProdLabel.Location = New System.Drawing.Point(21, 1223)
        PrTotalCustoProdLabel.Name = "PrTotalCustoProdLabel"
        PrTotalCustoProdLabel.Size = New System.Drawing.Size(115, 15)
        PrTotalCustoProdLabel.TabIndex = 82
        PrTotalCustoProdLabel.Text = "Pr Total Custo Prod:"
        '
        'MargemLucroProdLabel
        '
        MargemLucroProdLabel.AutoSize = True
        MargemLucroProdLabel.Location = New System.Drawing.Point(21, 1252)
        MargemLucroProdLabel.Name = "MargemLucroProdLabel"
        MargemLucroProdLabel.Size = New System.Drawing.Size(120, 15)
        MargemLucroProdLabel.TabIndex = 84
        MargemLucroProdLabel.Text = "Margem Lucro Prod:"
        '
        'LucroRealProdLabel
        '
        LucroRealProdLabel.AutoSize = True
        LucroRealProdLabel.Location = New System.Drawing.Point(21, 1281)
        LucroRealProdLabel.Name = "LucroRealProdLabel"
        LucroRealProdLabel.Size = New System.Drawing.Size(97, 15)
        LucroRealProdLabel.TabIndex = 86
        LucroRealProdLabel.Text = "Lucro Real Prod:"
        '
        'IdFornecedorLabel
        '
        IdFornecedorLabel.AutoSize = True
        IdFornecedorLabel.Location = New System.Drawing.Point(21, 1310)
        IdFornecedorLabel.Name = "IdFornecedorLabel"
        IdFornecedorLabel.Size = New System.Drawing.Size(88, 15)
        IdFornecedorLabel.TabIndex = 88
        IdFornecedorLabel.Text = "Id Fornecedor:"
        '
        'NomeFornecedorProdLabel
        '
        NomeFornecedorProdLabel.AutoSize = True
        NomeFornecedorProdLabel.Location = New System.Drawing.Point(21, 1339)
        NomeFornecedorProdLabel.Name = "NomeFornecedorProdLabel"
        NomeFornecedorProdLabel.Size = New System.Drawing.Size(140, 15)
        NomeFornecedorProdLabel.TabIndex = 90
        NomeFornecedorProdLabel.Text = "Nome Fornecedor Prod:"
        '
        'GrupoProdLabel
        '
        GrupoProdLabel.AutoSize = True
        GrupoProdLabel.Location = New System.Drawing.Point(21, 1368)
        GrupoProdLabel.Name = "GrupoProdLabel"
        GrupoProdLabel.Size = New System.Drawing.Size(74, 15)
        GrupoProdLabel.TabIndex = 92
        GrupoProdLabel.Text = "Grupo Prod:"
        '
        'SubGrupoProdLabel
        '
        SubGrupoProdLabel.AutoSize = True
        SubGrupoProdLabel.Location = New System.Drawing.Point(21, 1397)
        SubGrupoProdLabel.Name = "SubGrupoProdLabel"
        SubGrupoProdLabel.Size = New System.Drawing.Size(98, 15)
        SubGrupoProdLabel.TabIndex = 94
        SubGrupoProdLabel.Text = "Sub Grupo Prod:"
        '
        'PedidoVendaLabel
        '
        PedidoVendaLabel.AutoSize = True
        PedidoVendaLabel.Location = New System.Drawing.Point(307, 4)
        PedidoVendaLabel.Name = "PedidoVendaLabel"
        PedidoVendaLabel.Size = New System.Drawing.Size(85, 15)
        PedidoVendaLabel.TabIndex = 13
        PedidoVendaLabel.Text = "Pedido Venda:"
        '
        'SituacaoPagLabel
        '
        SituacaoPagLabel.AutoSize = True
        SituacaoPagLabel.Location = New System.Drawing.Point(-45, -4)
        SituacaoPagLabel.Name = "SituacaoPagLabel"
        SituacaoPagLabel.Size = New System.Drawing.Size(80, 15)
        SituacaoPagLabel.TabIndex = 13
        SituacaoPagLabel.Text = "Situacao Pag:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem, Me.EDITARToolStripMenuItem, Me.EXIBIRToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Highlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 539)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.LabelSaida)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.CheckBoxFILTROOPCIONALREDE)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.LabelVenda2)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.LabelAbert)
        Me.Panel1.Controls.Add(Me.CheckBoxBloqueia)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.LabelVCaixa)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 79)
        Me.Panel1.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(716, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 26)
        Me.Label22.TabIndex = 260
        Me.Label22.Text = "+"
        '
        'LabelSaida
        '
        Me.LabelSaida.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSaida.AutoSize = True
        Me.LabelSaida.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.LabelSaida.ForeColor = System.Drawing.Color.Maroon
        Me.LabelSaida.Location = New System.Drawing.Point(752, 40)
        Me.LabelSaida.Name = "LabelSaida"
        Me.LabelSaida.Size = New System.Drawing.Size(47, 26)
        Me.LabelSaida.TabIndex = 259
        Me.LabelSaida.Text = "0,00"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(749, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 26)
        Me.Label21.TabIndex = 258
        Me.Label21.Text = "Saida"
        '
        'CheckBoxFILTROOPCIONALREDE
        '
        Me.CheckBoxFILTROOPCIONALREDE.AutoSize = True
        Me.CheckBoxFILTROOPCIONALREDE.Location = New System.Drawing.Point(268, 41)
        Me.CheckBoxFILTROOPCIONALREDE.Name = "CheckBoxFILTROOPCIONALREDE"
        Me.CheckBoxFILTROOPCIONALREDE.Size = New System.Drawing.Size(106, 19)
        Me.CheckBoxFILTROOPCIONALREDE.TabIndex = 257
        Me.CheckBoxFILTROOPCIONALREDE.Text = "Filtro Opcional"
        Me.CheckBoxFILTROOPCIONALREDE.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.DarkGray
        Me.Label19.Location = New System.Drawing.Point(828, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 26)
        Me.Label19.TabIndex = 256
        Me.Label19.Text = "="
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(578, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 26)
        Me.Label16.TabIndex = 255
        Me.Label16.Text = "+"
        '
        'LabelVenda2
        '
        Me.LabelVenda2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelVenda2.AutoSize = True
        Me.LabelVenda2.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.LabelVenda2.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelVenda2.Location = New System.Drawing.Point(494, 39)
        Me.LabelVenda2.Name = "LabelVenda2"
        Me.LabelVenda2.Size = New System.Drawing.Size(47, 26)
        Me.LabelVenda2.TabIndex = 254
        Me.LabelVenda2.Text = "0,00"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(489, 4)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 26)
        Me.Label18.TabIndex = 253
        Me.Label18.Text = "Vendas"
        '
        'LabelAbert
        '
        Me.LabelAbert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAbert.AutoSize = True
        Me.LabelAbert.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAbert.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelAbert.Location = New System.Drawing.Point(622, 38)
        Me.LabelAbert.Name = "LabelAbert"
        Me.LabelAbert.Size = New System.Drawing.Size(47, 26)
        Me.LabelAbert.TabIndex = 252
        Me.LabelAbert.Text = "0,00"
        '
        'CheckBoxBloqueia
        '
        Me.CheckBoxBloqueia.AutoSize = True
        Me.CheckBoxBloqueia.Location = New System.Drawing.Point(13, 3)
        Me.CheckBoxBloqueia.Name = "CheckBoxBloqueia"
        Me.CheckBoxBloqueia.Size = New System.Drawing.Size(137, 19)
        Me.CheckBoxBloqueia.TabIndex = 250
        Me.CheckBoxBloqueia.Text = "Bloqueia Filtro geral"
        Me.CheckBoxBloqueia.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.ForeColor = System.Drawing.Color.Silver
        Me.Button8.Location = New System.Drawing.Point(379, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(99, 33)
        Me.Button8.TabIndex = 249
        Me.Button8.Text = "Filtrar"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 16.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(619, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 26)
        Me.Label17.TabIndex = 251
        Me.Label17.Text = "Abertura"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(156, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 15)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Caixa"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"PDV01", "PDV02", "PDV03", "PDV04", "SERVIDOR"})
        Me.ComboBox1.Location = New System.Drawing.Point(198, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(175, 23)
        Me.ComboBox1.TabIndex = 14
        Me.ComboBox1.Text = "TODOS"
        '
        'LabelVCaixa
        '
        Me.LabelVCaixa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelVCaixa.AutoSize = True
        Me.LabelVCaixa.Font = New System.Drawing.Font("Arial Narrow", 18.25!, System.Drawing.FontStyle.Bold)
        Me.LabelVCaixa.ForeColor = System.Drawing.Color.White
        Me.LabelVCaixa.Location = New System.Drawing.Point(871, 41)
        Me.LabelVCaixa.Name = "LabelVCaixa"
        Me.LabelVCaixa.Size = New System.Drawing.Size(52, 30)
        Me.LabelVCaixa.TabIndex = 13
        Me.LabelVCaixa.Text = "0,00"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(3, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(263, 45)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Histórico de Caixa"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 18.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(866, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 30)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Valor Caixa"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(ControlePagLabel)
        Me.Panel2.Controls.Add(Me.ControlePagTextBox)
        Me.Panel2.Controls.Add(CodigoPagLabel)
        Me.Panel2.Controls.Add(Me.CodigoPagTextBox)
        Me.Panel2.Controls.Add(DescricaoPagLabel)
        Me.Panel2.Controls.Add(Me.DescricaoPagTextBox)
        Me.Panel2.Controls.Add(ValorEntraPagLabel)
        Me.Panel2.Controls.Add(Me.ValorEntraPagTextBox)
        Me.Panel2.Controls.Add(ValorSaiPagLabel)
        Me.Panel2.Controls.Add(Me.ValorSaiPagTextBox)
        Me.Panel2.Controls.Add(ValorSaldoPagLabel)
        Me.Panel2.Controls.Add(Me.ValorSaldoPagTextBox)
        Me.Panel2.Controls.Add(DescontosPagLabel)
        Me.Panel2.Controls.Add(Me.DescontosPagTextBox)
        Me.Panel2.Controls.Add(GeraContaPagLabel)
        Me.Panel2.Controls.Add(Me.GeraContaPagCheckBox)
        Me.Panel2.Controls.Add(PedidoVendaPagLabel)
        Me.Panel2.Controls.Add(Me.PedidoVendaPagTextBox)
        Me.Panel2.Controls.Add(StatusVendaPagLabel)
        Me.Panel2.Controls.Add(Me.StatusVendaPagTextBox)
        Me.Panel2.Controls.Add(MaquinaPagLabel)
        Me.Panel2.Controls.Add(Me.MaquinaPagTextBox)
        Me.Panel2.Controls.Add(DataPagLabel)
        Me.Panel2.Controls.Add(Me.DataPagMaskedTextBox)
        Me.Panel2.Controls.Add(HistoricoLabel)
        Me.Panel2.Controls.Add(Me.HistoricoTextBox)
        Me.Panel2.Location = New System.Drawing.Point(343, -362)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 10)
        Me.Panel2.TabIndex = 3
        '
        'ControlePagTextBox
        '
        Me.ControlePagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ControlePag", True))
        Me.ControlePagTextBox.Location = New System.Drawing.Point(132, 40)
        Me.ControlePagTextBox.Name = "ControlePagTextBox"
        Me.ControlePagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ControlePagTextBox.TabIndex = 1
        '
        'TAB_VENDA_PAGAMENTOSBindingSource
        '
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataMember = "TAB_VENDA_PAGAMENTOS"
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodigoPagTextBox
        '
        Me.CodigoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "CodigoPag", True))
        Me.CodigoPagTextBox.Location = New System.Drawing.Point(132, 69)
        Me.CodigoPagTextBox.Name = "CodigoPagTextBox"
        Me.CodigoPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodigoPagTextBox.TabIndex = 3
        '
        'DescricaoPagTextBox
        '
        Me.DescricaoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DescricaoPag", True))
        Me.DescricaoPagTextBox.Location = New System.Drawing.Point(132, 98)
        Me.DescricaoPagTextBox.Name = "DescricaoPagTextBox"
        Me.DescricaoPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DescricaoPagTextBox.TabIndex = 5
        '
        'ValorEntraPagTextBox
        '
        Me.ValorEntraPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorEntraPag", True))
        Me.ValorEntraPagTextBox.Location = New System.Drawing.Point(132, 127)
        Me.ValorEntraPagTextBox.Name = "ValorEntraPagTextBox"
        Me.ValorEntraPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorEntraPagTextBox.TabIndex = 7
        '
        'ValorSaiPagTextBox
        '
        Me.ValorSaiPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorSaiPag", True))
        Me.ValorSaiPagTextBox.Location = New System.Drawing.Point(132, 156)
        Me.ValorSaiPagTextBox.Name = "ValorSaiPagTextBox"
        Me.ValorSaiPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorSaiPagTextBox.TabIndex = 9
        '
        'ValorSaldoPagTextBox
        '
        Me.ValorSaldoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorSaldoPag", True))
        Me.ValorSaldoPagTextBox.Location = New System.Drawing.Point(132, 185)
        Me.ValorSaldoPagTextBox.Name = "ValorSaldoPagTextBox"
        Me.ValorSaldoPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ValorSaldoPagTextBox.TabIndex = 11
        '
        'DescontosPagTextBox
        '
        Me.DescontosPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DescontosPag", True))
        Me.DescontosPagTextBox.Location = New System.Drawing.Point(132, 214)
        Me.DescontosPagTextBox.Name = "DescontosPagTextBox"
        Me.DescontosPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DescontosPagTextBox.TabIndex = 13
        '
        'GeraContaPagCheckBox
        '
        Me.GeraContaPagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_VENDA_PAGAMENTOSBindingSource, "GeraContaPag", True))
        Me.GeraContaPagCheckBox.Location = New System.Drawing.Point(132, 243)
        Me.GeraContaPagCheckBox.Name = "GeraContaPagCheckBox"
        Me.GeraContaPagCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.GeraContaPagCheckBox.TabIndex = 15
        Me.GeraContaPagCheckBox.Text = "CheckBox1"
        Me.GeraContaPagCheckBox.UseVisualStyleBackColor = True
        '
        'PedidoVendaPagTextBox
        '
        Me.PedidoVendaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "PedidoVendaPag", True))
        Me.PedidoVendaPagTextBox.Location = New System.Drawing.Point(132, 273)
        Me.PedidoVendaPagTextBox.Name = "PedidoVendaPagTextBox"
        Me.PedidoVendaPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PedidoVendaPagTextBox.TabIndex = 17
        '
        'StatusVendaPagTextBox
        '
        Me.StatusVendaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "StatusVendaPag", True))
        Me.StatusVendaPagTextBox.Location = New System.Drawing.Point(132, 302)
        Me.StatusVendaPagTextBox.Name = "StatusVendaPagTextBox"
        Me.StatusVendaPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.StatusVendaPagTextBox.TabIndex = 19
        '
        'MaquinaPagTextBox
        '
        Me.MaquinaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "MaquinaPag", True))
        Me.MaquinaPagTextBox.Location = New System.Drawing.Point(132, 331)
        Me.MaquinaPagTextBox.Name = "MaquinaPagTextBox"
        Me.MaquinaPagTextBox.Size = New System.Drawing.Size(104, 23)
        Me.MaquinaPagTextBox.TabIndex = 21
        '
        'DataPagMaskedTextBox
        '
        Me.DataPagMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DataPag", True))
        Me.DataPagMaskedTextBox.Location = New System.Drawing.Point(132, 360)
        Me.DataPagMaskedTextBox.Name = "DataPagMaskedTextBox"
        Me.DataPagMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DataPagMaskedTextBox.TabIndex = 23
        '
        'HistoricoTextBox
        '
        Me.HistoricoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "Historico", True))
        Me.HistoricoTextBox.Location = New System.Drawing.Point(132, 389)
        Me.HistoricoTextBox.Name = "HistoricoTextBox"
        Me.HistoricoTextBox.Size = New System.Drawing.Size(104, 23)
        Me.HistoricoTextBox.TabIndex = 25
        '
        'TAB_VENDA_PAGAMENTOSDataGridView
        '
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToAddRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToDeleteRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.TAB_VENDA_PAGAMENTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.TipoOperacaoPag})
        Me.TAB_VENDA_PAGAMENTOSDataGridView.DataSource = Me.TAB_VENDA_PAGAMENTOSBindingSource
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Location = New System.Drawing.Point(3, 148)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Name = "TAB_VENDA_PAGAMENTOSDataGridView"
        Me.TAB_VENDA_PAGAMENTOSDataGridView.ReadOnly = True
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Size = New System.Drawing.Size(1003, 169)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControlePag"
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DescricaoPag"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Historico"
        Me.DataGridViewTextBoxColumn12.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "Histórico"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 400
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ValorEntraPag"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Valor Entra"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ValorSaiPag"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Valor Saída"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ValorSaldoPag"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Valor Saldo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DescontosPag"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "Descontos"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "GeraContaPag"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Gera Conta"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PedidoVendaPag"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Pedido Venda"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "StatusVendaPag"
        Me.DataGridViewTextBoxColumn9.HeaderText = "StatusVendaPag"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MaquinaPag"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MaquinaPag"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DataPag"
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn11.HeaderText = "DataPag"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'TipoOperacaoPag
        '
        Me.TipoOperacaoPag.DataPropertyName = "TipoOperacaoPag"
        Me.TipoOperacaoPag.HeaderText = "TipoOperacaoPag"
        Me.TipoOperacaoPag.Name = "TipoOperacaoPag"
        Me.TipoOperacaoPag.ReadOnly = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(755, 116)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 23)
        Me.DateTimePicker1.TabIndex = 4
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(881, 116)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(115, 23)
        Me.DateTimePicker2.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(9, 467)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 27)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Recebimentos"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(379, 466)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 27)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Vendas"
        '
        'LabelRec
        '
        Me.LabelRec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelRec.AutoSize = True
        Me.LabelRec.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.LabelRec.ForeColor = System.Drawing.Color.Silver
        Me.LabelRec.Location = New System.Drawing.Point(12, 494)
        Me.LabelRec.Name = "LabelRec"
        Me.LabelRec.Size = New System.Drawing.Size(47, 27)
        Me.LabelRec.TabIndex = 9
        Me.LabelRec.Text = "0,00"
        '
        'LabelVendas
        '
        Me.LabelVendas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelVendas.AutoSize = True
        Me.LabelVendas.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.LabelVendas.ForeColor = System.Drawing.Color.Silver
        Me.LabelVendas.Location = New System.Drawing.Point(381, 494)
        Me.LabelVendas.Name = "LabelVendas"
        Me.LabelVendas.Size = New System.Drawing.Size(47, 27)
        Me.LabelVendas.TabIndex = 10
        Me.LabelVendas.Text = "0,00"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.Color.Silver
        Me.Button1.Location = New System.Drawing.Point(3, 109)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 33)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Suprimento"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.ForeColor = System.Drawing.Color.Silver
        Me.Button2.Location = New System.Drawing.Point(105, 109)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 33)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Sangria"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.ForeColor = System.Drawing.Color.Silver
        Me.Button3.Location = New System.Drawing.Point(209, 109)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 33)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Imprimir"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.ForeColor = System.Drawing.Color.Silver
        Me.Button4.Location = New System.Drawing.Point(647, 109)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(87, 33)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "Sair"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.ForeColor = System.Drawing.Color.Silver
        Me.Button5.Location = New System.Drawing.Point(313, 109)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(99, 33)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Extrato Total"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'LabelTotPrazo
        '
        Me.LabelTotPrazo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTotPrazo.AutoSize = True
        Me.LabelTotPrazo.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.LabelTotPrazo.ForeColor = System.Drawing.Color.Silver
        Me.LabelTotPrazo.Location = New System.Drawing.Point(770, 492)
        Me.LabelTotPrazo.Name = "LabelTotPrazo"
        Me.LabelTotPrazo.Size = New System.Drawing.Size(47, 27)
        Me.LabelTotPrazo.TabIndex = 18
        Me.LabelTotPrazo.Text = "0,00"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Silver
        Me.Label7.Location = New System.Drawing.Point(768, 466)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 27)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Total Prazo"
        '
        'Label5TotVista
        '
        Me.Label5TotVista.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5TotVista.AutoSize = True
        Me.Label5TotVista.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.Label5TotVista.ForeColor = System.Drawing.Color.Silver
        Me.Label5TotVista.Location = New System.Drawing.Point(886, 494)
        Me.Label5TotVista.Name = "Label5TotVista"
        Me.Label5TotVista.Size = New System.Drawing.Size(47, 27)
        Me.Label5TotVista.TabIndex = 20
        Me.Label5TotVista.Text = "0,00"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 16.75!)
        Me.Label8.ForeColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(882, 466)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 27)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Total a Vista"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(467, 477)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 22)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "=    Prazo      +        Vista"
        '
        'LabelVendaVista
        '
        Me.LabelVendaVista.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelVendaVista.AutoSize = True
        Me.LabelVendaVista.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.LabelVendaVista.ForeColor = System.Drawing.Color.Silver
        Me.LabelVendaVista.Location = New System.Drawing.Point(594, 499)
        Me.LabelVendaVista.Name = "LabelVendaVista"
        Me.LabelVendaVista.Size = New System.Drawing.Size(38, 22)
        Me.LabelVendaVista.TabIndex = 22
        Me.LabelVendaVista.Text = "0,00"
        '
        'LabelVendaPrazo
        '
        Me.LabelVendaPrazo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelVendaPrazo.AutoSize = True
        Me.LabelVendaPrazo.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.LabelVendaPrazo.ForeColor = System.Drawing.Color.Silver
        Me.LabelVendaPrazo.Location = New System.Drawing.Point(493, 499)
        Me.LabelVendaPrazo.Name = "LabelVendaPrazo"
        Me.LabelVendaPrazo.Size = New System.Drawing.Size(38, 22)
        Me.LabelVendaPrazo.TabIndex = 23
        Me.LabelVendaPrazo.Text = "0,00"
        '
        'LabelRecVista
        '
        Me.LabelRecVista.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelRecVista.AutoSize = True
        Me.LabelRecVista.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.LabelRecVista.ForeColor = System.Drawing.Color.Silver
        Me.LabelRecVista.Location = New System.Drawing.Point(268, 496)
        Me.LabelRecVista.Name = "LabelRecVista"
        Me.LabelRecVista.Size = New System.Drawing.Size(38, 22)
        Me.LabelRecVista.TabIndex = 26
        Me.LabelRecVista.Text = "0,00"
        '
        'LabelRecPrazo
        '
        Me.LabelRecPrazo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelRecPrazo.AutoSize = True
        Me.LabelRecPrazo.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.LabelRecPrazo.ForeColor = System.Drawing.Color.Silver
        Me.LabelRecPrazo.Location = New System.Drawing.Point(165, 498)
        Me.LabelRecPrazo.Name = "LabelRecPrazo"
        Me.LabelRecPrazo.Size = New System.Drawing.Size(38, 22)
        Me.LabelRecPrazo.TabIndex = 25
        Me.LabelRecPrazo.Text = "0,00"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label11.ForeColor = System.Drawing.Color.Silver
        Me.Label11.Location = New System.Drawing.Point(140, 477)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 22)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "=    Outros     +        Vista"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(-1, 517)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(338, 22)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "_________________________________________"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label9.ForeColor = System.Drawing.Color.Silver
        Me.Label9.Location = New System.Drawing.Point(378, 517)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(338, 22)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "_________________________________________"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label10.ForeColor = System.Drawing.Color.Silver
        Me.Label10.Location = New System.Drawing.Point(771, 517)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(234, 22)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "____________________________"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label12.ForeColor = System.Drawing.Color.Silver
        Me.Label12.Location = New System.Drawing.Point(378, 450)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(338, 22)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "_________________________________________"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Silver
        Me.Label13.Location = New System.Drawing.Point(769, 450)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(234, 22)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "____________________________"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 12.75!)
        Me.Label14.ForeColor = System.Drawing.Color.Silver
        Me.Label14.Location = New System.Drawing.Point(-1, 450)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(338, 22)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "_________________________________________"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(SituacaoPagLabel)
        Me.Panel3.Controls.Add(CodigoBarrasProdLabel)
        Me.Panel3.Controls.Add(Me.SituacaoPagTextBox)
        Me.Panel3.Controls.Add(Me.CodigoBarrasProdTextBox)
        Me.Panel3.Controls.Add(ProdutoProdLabel)
        Me.Panel3.Controls.Add(Me.ProdutoProdTextBox)
        Me.Panel3.Controls.Add(UNProdLabel)
        Me.Panel3.Controls.Add(Me.UNProdTextBox)
        Me.Panel3.Controls.Add(QuantidadeProdLabel)
        Me.Panel3.Controls.Add(Me.QuantidadeProdTextBox)
        Me.Panel3.Controls.Add(PrecoUntProdLabel)
        Me.Panel3.Controls.Add(Me.PrecoUntProdTextBox)
        Me.Panel3.Controls.Add(PrecoTotalProdLabel)
        Me.Panel3.Controls.Add(Me.PrecoTotalProdTextBox)
        Me.Panel3.Controls.Add(VendedorProdLabel)
        Me.Panel3.Controls.Add(Me.VendedorProdTextBox)
        Me.Panel3.Controls.Add(MarcaProdLabel)
        Me.Panel3.Controls.Add(Me.MarcaProdTextBox)
        Me.Panel3.Controls.Add(CorProdLabel)
        Me.Panel3.Controls.Add(Me.CorProdTextBox)
        Me.Panel3.Controls.Add(DescontoProdLabel)
        Me.Panel3.Controls.Add(Me.DescontoProdTextBox)
        Me.Panel3.Controls.Add(TamanhoProdLabel)
        Me.Panel3.Controls.Add(Me.TamanhoProdTextBox)
        Me.Panel3.Controls.Add(PesoProdLabel)
        Me.Panel3.Controls.Add(Me.PesoProdTextBox)
        Me.Panel3.Controls.Add(LocalizacaoProdLabel)
        Me.Panel3.Controls.Add(Me.LocalizacaoProdTextBox)
        Me.Panel3.Controls.Add(QuantVarejoProdLabel)
        Me.Panel3.Controls.Add(Me.QuantVarejoProdTextBox)
        Me.Panel3.Controls.Add(QuantDepositoProdLabel)
        Me.Panel3.Controls.Add(Me.QuantDepositoProdTextBox)
        Me.Panel3.Controls.Add(DataProdLabel)
        Me.Panel3.Controls.Add(Me.DataProdMaskedTextBox)
        Me.Panel3.Controls.Add(DescPercentualItemProdLabel)
        Me.Panel3.Controls.Add(Me.DescPercentualItemProdTextBox)
        Me.Panel3.Controls.Add(TipoDeQuantidadeProdLabel)
        Me.Panel3.Controls.Add(Me.TipoDeQuantidadeProdTextBox)
        Me.Panel3.Controls.Add(CasasDecimaisProdLabel)
        Me.Panel3.Controls.Add(Me.CasasDecimaisProdTextBox)
        Me.Panel3.Controls.Add(AliquotaProdLabel)
        Me.Panel3.Controls.Add(Me.AliquotaProdTextBox)
        Me.Panel3.Controls.Add(TributosProdLabel)
        Me.Panel3.Controls.Add(Me.TributosProdTextBox)
        Me.Panel3.Controls.Add(ImpostosProdLabel)
        Me.Panel3.Controls.Add(Me.ImpostosProdTextBox)
        Me.Panel3.Controls.Add(CaixaProdLabel)
        Me.Panel3.Controls.Add(Me.CaixaProdTextBox)
        Me.Panel3.Controls.Add(FormaPagProdLabel)
        Me.Panel3.Controls.Add(Me.FormaPagProdTextBox)
        Me.Panel3.Controls.Add(UsuarioProdLabel)
        Me.Panel3.Controls.Add(Me.UsuarioProdTextBox)
        Me.Panel3.Controls.Add(TipoPrazoProdLabel)
        Me.Panel3.Controls.Add(Me.TipoPrazoProdTextBox)
        Me.Panel3.Controls.Add(StatusProdLabel)
        Me.Panel3.Controls.Add(Me.StatusProdTextBox)
        Me.Panel3.Controls.Add(DataCancelProdLabel)
        Me.Panel3.Controls.Add(Me.DataCancelProdMaskedTextBox)
        Me.Panel3.Controls.Add(TipoVendaProdLabel)
        Me.Panel3.Controls.Add(Me.TipoVendaProdTextBox)
        Me.Panel3.Controls.Add(NItemProdLabel)
        Me.Panel3.Controls.Add(Me.NItemProdTextBox)
        Me.Panel3.Controls.Add(CodCliProdLabel)
        Me.Panel3.Controls.Add(Me.CodCliProdTextBox)
        Me.Panel3.Controls.Add(PreSaldoProdLabel)
        Me.Panel3.Controls.Add(Me.PreSaldoProdTextBox)
        Me.Panel3.Controls.Add(QtdAtualEstoqueProdLabel)
        Me.Panel3.Controls.Add(Me.QtdAtualEstoqueProdTextBox)
        Me.Panel3.Controls.Add(VolumesVendaProdLabel)
        Me.Panel3.Controls.Add(Me.VolumesVendaProdTextBox)
        Me.Panel3.Controls.Add(PedidoVendaProdutoLabel)
        Me.Panel3.Controls.Add(Me.PedidoVendaProdutoTextBox)
        Me.Panel3.Controls.Add(ControleProdutoLabel)
        Me.Panel3.Controls.Add(Me.ControleProdutoTextBox)
        Me.Panel3.Controls.Add(ValorLiquidoProdLabel)
        Me.Panel3.Controls.Add(Me.ValorLiquidoProdTextBox)
        Me.Panel3.Controls.Add(CustoMedioEstoqueProdLabel)
        Me.Panel3.Controls.Add(Me.CustoMedioEstoqueProdTextBox)
        Me.Panel3.Controls.Add(MargemMediaLucroEstoqueProdLabel)
        Me.Panel3.Controls.Add(Me.MargemMediaLucroEstoqueProdTextBox)
        Me.Panel3.Controls.Add(ServicoVendaProdLabel)
        Me.Panel3.Controls.Add(Me.ServicoVendaProdTextBox)
        Me.Panel3.Controls.Add(PrUnitCustoProdLabel)
        Me.Panel3.Controls.Add(Me.PrUnitCustoProdTextBox)
        Me.Panel3.Controls.Add(PrTotalCustoProdLabel)
        Me.Panel3.Controls.Add(Me.PrTotalCustoProdTextBox)
        Me.Panel3.Controls.Add(MargemLucroProdLabel)
        Me.Panel3.Controls.Add(Me.MargemLucroProdTextBox)
        Me.Panel3.Controls.Add(LucroRealProdLabel)
        Me.Panel3.Controls.Add(Me.LucroRealProdTextBox)
        Me.Panel3.Controls.Add(IdFornecedorLabel)
        Me.Panel3.Controls.Add(Me.IdFornecedorTextBox)
        Me.Panel3.Controls.Add(NomeFornecedorProdLabel)
        Me.Panel3.Controls.Add(Me.NomeFornecedorProdTextBox)
        Me.Panel3.Controls.Add(GrupoProdLabel)
        Me.Panel3.Controls.Add(Me.GrupoProdTextBox)
        Me.Panel3.Controls.Add(SubGrupoProdLabel)
        Me.Panel3.Controls.Add(Me.SubGrupoProdTextBox)
        Me.Panel3.Location = New System.Drawing.Point(575, 7)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 10)
        Me.Panel3.TabIndex = 33
        '
        'SituacaoPagTextBox
        '
        Me.SituacaoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "SituacaoPag", True))
        Me.SituacaoPagTextBox.Location = New System.Drawing.Point(41, -7)
        Me.SituacaoPagTextBox.Name = "SituacaoPagTextBox"
        Me.SituacaoPagTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SituacaoPagTextBox.TabIndex = 14
        '
        'CodigoBarrasProdTextBox
        '
        Me.CodigoBarrasProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CodigoBarrasProd", True))
        Me.CodigoBarrasProdTextBox.Location = New System.Drawing.Point(231, 31)
        Me.CodigoBarrasProdTextBox.Name = "CodigoBarrasProdTextBox"
        Me.CodigoBarrasProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodigoBarrasProdTextBox.TabIndex = 1
        '
        'TAB_VENDA_PRODUTOSBindingSource
        '
        Me.TAB_VENDA_PRODUTOSBindingSource.DataMember = "TAB_VENDA_PRODUTOS"
        Me.TAB_VENDA_PRODUTOSBindingSource.DataSource = Me._OBSATODataSet
        '
        'ProdutoProdTextBox
        '
        Me.ProdutoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ProdutoProd", True))
        Me.ProdutoProdTextBox.Location = New System.Drawing.Point(231, 60)
        Me.ProdutoProdTextBox.Name = "ProdutoProdTextBox"
        Me.ProdutoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ProdutoProdTextBox.TabIndex = 3
        '
        'UNProdTextBox
        '
        Me.UNProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "UNProd", True))
        Me.UNProdTextBox.Location = New System.Drawing.Point(231, 89)
        Me.UNProdTextBox.Name = "UNProdTextBox"
        Me.UNProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UNProdTextBox.TabIndex = 5
        '
        'QuantidadeProdTextBox
        '
        Me.QuantidadeProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantidadeProd", True))
        Me.QuantidadeProdTextBox.Location = New System.Drawing.Point(231, 118)
        Me.QuantidadeProdTextBox.Name = "QuantidadeProdTextBox"
        Me.QuantidadeProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QuantidadeProdTextBox.TabIndex = 7
        '
        'PrecoUntProdTextBox
        '
        Me.PrecoUntProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrecoUntProd", True))
        Me.PrecoUntProdTextBox.Location = New System.Drawing.Point(231, 147)
        Me.PrecoUntProdTextBox.Name = "PrecoUntProdTextBox"
        Me.PrecoUntProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PrecoUntProdTextBox.TabIndex = 9
        '
        'PrecoTotalProdTextBox
        '
        Me.PrecoTotalProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrecoTotalProd", True))
        Me.PrecoTotalProdTextBox.Location = New System.Drawing.Point(231, 176)
        Me.PrecoTotalProdTextBox.Name = "PrecoTotalProdTextBox"
        Me.PrecoTotalProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PrecoTotalProdTextBox.TabIndex = 11
        '
        'VendedorProdTextBox
        '
        Me.VendedorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "VendedorProd", True))
        Me.VendedorProdTextBox.Location = New System.Drawing.Point(231, 205)
        Me.VendedorProdTextBox.Name = "VendedorProdTextBox"
        Me.VendedorProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VendedorProdTextBox.TabIndex = 13
        '
        'MarcaProdTextBox
        '
        Me.MarcaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MarcaProd", True))
        Me.MarcaProdTextBox.Location = New System.Drawing.Point(231, 234)
        Me.MarcaProdTextBox.Name = "MarcaProdTextBox"
        Me.MarcaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MarcaProdTextBox.TabIndex = 15
        '
        'CorProdTextBox
        '
        Me.CorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CorProd", True))
        Me.CorProdTextBox.Location = New System.Drawing.Point(231, 263)
        Me.CorProdTextBox.Name = "CorProdTextBox"
        Me.CorProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CorProdTextBox.TabIndex = 17
        '
        'DescontoProdTextBox
        '
        Me.DescontoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DescontoProd", True))
        Me.DescontoProdTextBox.Location = New System.Drawing.Point(231, 292)
        Me.DescontoProdTextBox.Name = "DescontoProdTextBox"
        Me.DescontoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescontoProdTextBox.TabIndex = 19
        '
        'TamanhoProdTextBox
        '
        Me.TamanhoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TamanhoProd", True))
        Me.TamanhoProdTextBox.Location = New System.Drawing.Point(231, 321)
        Me.TamanhoProdTextBox.Name = "TamanhoProdTextBox"
        Me.TamanhoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TamanhoProdTextBox.TabIndex = 21
        '
        'PesoProdTextBox
        '
        Me.PesoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PesoProd", True))
        Me.PesoProdTextBox.Location = New System.Drawing.Point(231, 350)
        Me.PesoProdTextBox.Name = "PesoProdTextBox"
        Me.PesoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PesoProdTextBox.TabIndex = 23
        '
        'LocalizacaoProdTextBox
        '
        Me.LocalizacaoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "LocalizacaoProd", True))
        Me.LocalizacaoProdTextBox.Location = New System.Drawing.Point(231, 379)
        Me.LocalizacaoProdTextBox.Name = "LocalizacaoProdTextBox"
        Me.LocalizacaoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LocalizacaoProdTextBox.TabIndex = 25
        '
        'QuantVarejoProdTextBox
        '
        Me.QuantVarejoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantVarejoProd", True))
        Me.QuantVarejoProdTextBox.Location = New System.Drawing.Point(231, 408)
        Me.QuantVarejoProdTextBox.Name = "QuantVarejoProdTextBox"
        Me.QuantVarejoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QuantVarejoProdTextBox.TabIndex = 27
        '
        'QuantDepositoProdTextBox
        '
        Me.QuantDepositoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantDepositoProd", True))
        Me.QuantDepositoProdTextBox.Location = New System.Drawing.Point(231, 437)
        Me.QuantDepositoProdTextBox.Name = "QuantDepositoProdTextBox"
        Me.QuantDepositoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QuantDepositoProdTextBox.TabIndex = 29
        '
        'DataProdMaskedTextBox
        '
        Me.DataProdMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DataProd", True))
        Me.DataProdMaskedTextBox.Location = New System.Drawing.Point(231, 466)
        Me.DataProdMaskedTextBox.Name = "DataProdMaskedTextBox"
        Me.DataProdMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DataProdMaskedTextBox.TabIndex = 31
        '
        'DescPercentualItemProdTextBox
        '
        Me.DescPercentualItemProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DescPercentualItemProd", True))
        Me.DescPercentualItemProdTextBox.Location = New System.Drawing.Point(231, 495)
        Me.DescPercentualItemProdTextBox.Name = "DescPercentualItemProdTextBox"
        Me.DescPercentualItemProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescPercentualItemProdTextBox.TabIndex = 33
        '
        'TipoDeQuantidadeProdTextBox
        '
        Me.TipoDeQuantidadeProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoDeQuantidadeProd", True))
        Me.TipoDeQuantidadeProdTextBox.Location = New System.Drawing.Point(231, 524)
        Me.TipoDeQuantidadeProdTextBox.Name = "TipoDeQuantidadeProdTextBox"
        Me.TipoDeQuantidadeProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoDeQuantidadeProdTextBox.TabIndex = 35
        '
        'CasasDecimaisProdTextBox
        '
        Me.CasasDecimaisProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CasasDecimaisProd", True))
        Me.CasasDecimaisProdTextBox.Location = New System.Drawing.Point(231, 553)
        Me.CasasDecimaisProdTextBox.Name = "CasasDecimaisProdTextBox"
        Me.CasasDecimaisProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CasasDecimaisProdTextBox.TabIndex = 37
        '
        'AliquotaProdTextBox
        '
        Me.AliquotaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "AliquotaProd", True))
        Me.AliquotaProdTextBox.Location = New System.Drawing.Point(231, 582)
        Me.AliquotaProdTextBox.Name = "AliquotaProdTextBox"
        Me.AliquotaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AliquotaProdTextBox.TabIndex = 39
        '
        'TributosProdTextBox
        '
        Me.TributosProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TributosProd", True))
        Me.TributosProdTextBox.Location = New System.Drawing.Point(231, 611)
        Me.TributosProdTextBox.Name = "TributosProdTextBox"
        Me.TributosProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TributosProdTextBox.TabIndex = 41
        '
        'ImpostosProdTextBox
        '
        Me.ImpostosProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ImpostosProd", True))
        Me.ImpostosProdTextBox.Location = New System.Drawing.Point(231, 640)
        Me.ImpostosProdTextBox.Name = "ImpostosProdTextBox"
        Me.ImpostosProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ImpostosProdTextBox.TabIndex = 43
        '
        'CaixaProdTextBox
        '
        Me.CaixaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CaixaProd", True))
        Me.CaixaProdTextBox.Location = New System.Drawing.Point(231, 669)
        Me.CaixaProdTextBox.Name = "CaixaProdTextBox"
        Me.CaixaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CaixaProdTextBox.TabIndex = 45
        '
        'FormaPagProdTextBox
        '
        Me.FormaPagProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "FormaPagProd", True))
        Me.FormaPagProdTextBox.Location = New System.Drawing.Point(231, 698)
        Me.FormaPagProdTextBox.Name = "FormaPagProdTextBox"
        Me.FormaPagProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FormaPagProdTextBox.TabIndex = 47
        '
        'UsuarioProdTextBox
        '
        Me.UsuarioProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "UsuarioProd", True))
        Me.UsuarioProdTextBox.Location = New System.Drawing.Point(231, 727)
        Me.UsuarioProdTextBox.Name = "UsuarioProdTextBox"
        Me.UsuarioProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UsuarioProdTextBox.TabIndex = 49
        '
        'TipoPrazoProdTextBox
        '
        Me.TipoPrazoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoPrazoProd", True))
        Me.TipoPrazoProdTextBox.Location = New System.Drawing.Point(231, 756)
        Me.TipoPrazoProdTextBox.Name = "TipoPrazoProdTextBox"
        Me.TipoPrazoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoPrazoProdTextBox.TabIndex = 51
        '
        'StatusProdTextBox
        '
        Me.StatusProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "StatusProd", True))
        Me.StatusProdTextBox.Location = New System.Drawing.Point(231, 785)
        Me.StatusProdTextBox.Name = "StatusProdTextBox"
        Me.StatusProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.StatusProdTextBox.TabIndex = 53
        '
        'DataCancelProdMaskedTextBox
        '
        Me.DataCancelProdMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DataCancelProd", True))
        Me.DataCancelProdMaskedTextBox.Location = New System.Drawing.Point(231, 814)
        Me.DataCancelProdMaskedTextBox.Name = "DataCancelProdMaskedTextBox"
        Me.DataCancelProdMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DataCancelProdMaskedTextBox.TabIndex = 55
        '
        'TipoVendaProdTextBox
        '
        Me.TipoVendaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoVendaProd", True))
        Me.TipoVendaProdTextBox.Location = New System.Drawing.Point(231, 843)
        Me.TipoVendaProdTextBox.Name = "TipoVendaProdTextBox"
        Me.TipoVendaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoVendaProdTextBox.TabIndex = 57
        '
        'NItemProdTextBox
        '
        Me.NItemProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "nItemProd", True))
        Me.NItemProdTextBox.Location = New System.Drawing.Point(231, 872)
        Me.NItemProdTextBox.Name = "NItemProdTextBox"
        Me.NItemProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NItemProdTextBox.TabIndex = 59
        '
        'CodCliProdTextBox
        '
        Me.CodCliProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CodCliProd", True))
        Me.CodCliProdTextBox.Location = New System.Drawing.Point(231, 901)
        Me.CodCliProdTextBox.Name = "CodCliProdTextBox"
        Me.CodCliProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodCliProdTextBox.TabIndex = 61
        '
        'PreSaldoProdTextBox
        '
        Me.PreSaldoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PreSaldoProd", True))
        Me.PreSaldoProdTextBox.Location = New System.Drawing.Point(231, 930)
        Me.PreSaldoProdTextBox.Name = "PreSaldoProdTextBox"
        Me.PreSaldoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PreSaldoProdTextBox.TabIndex = 63
        '
        'QtdAtualEstoqueProdTextBox
        '
        Me.QtdAtualEstoqueProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QtdAtualEstoqueProd", True))
        Me.QtdAtualEstoqueProdTextBox.Location = New System.Drawing.Point(231, 959)
        Me.QtdAtualEstoqueProdTextBox.Name = "QtdAtualEstoqueProdTextBox"
        Me.QtdAtualEstoqueProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QtdAtualEstoqueProdTextBox.TabIndex = 65
        '
        'VolumesVendaProdTextBox
        '
        Me.VolumesVendaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "VolumesVendaProd", True))
        Me.VolumesVendaProdTextBox.Location = New System.Drawing.Point(231, 988)
        Me.VolumesVendaProdTextBox.Name = "VolumesVendaProdTextBox"
        Me.VolumesVendaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VolumesVendaProdTextBox.TabIndex = 67
        '
        'PedidoVendaProdutoTextBox
        '
        Me.PedidoVendaProdutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PedidoVendaProduto", True))
        Me.PedidoVendaProdutoTextBox.Location = New System.Drawing.Point(231, 1017)
        Me.PedidoVendaProdutoTextBox.Name = "PedidoVendaProdutoTextBox"
        Me.PedidoVendaProdutoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PedidoVendaProdutoTextBox.TabIndex = 69
        '
        'ControleProdutoTextBox
        '
        Me.ControleProdutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ControleProduto", True))
        Me.ControleProdutoTextBox.Location = New System.Drawing.Point(231, 1046)
        Me.ControleProdutoTextBox.Name = "ControleProdutoTextBox"
        Me.ControleProdutoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleProdutoTextBox.TabIndex = 71
        '
        'ValorLiquidoProdTextBox
        '
        Me.ValorLiquidoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ValorLiquidoProd", True))
        Me.ValorLiquidoProdTextBox.Location = New System.Drawing.Point(231, 1075)
        Me.ValorLiquidoProdTextBox.Name = "ValorLiquidoProdTextBox"
        Me.ValorLiquidoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ValorLiquidoProdTextBox.TabIndex = 73
        '
        'CustoMedioEstoqueProdTextBox
        '
        Me.CustoMedioEstoqueProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CustoMedioEstoqueProd", True))
        Me.CustoMedioEstoqueProdTextBox.Location = New System.Drawing.Point(231, 1104)
        Me.CustoMedioEstoqueProdTextBox.Name = "CustoMedioEstoqueProdTextBox"
        Me.CustoMedioEstoqueProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CustoMedioEstoqueProdTextBox.TabIndex = 75
        '
        'MargemMediaLucroEstoqueProdTextBox
        '
        Me.MargemMediaLucroEstoqueProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MargemMediaLucroEstoqueProd", True))
        Me.MargemMediaLucroEstoqueProdTextBox.Location = New System.Drawing.Point(231, 1133)
        Me.MargemMediaLucroEstoqueProdTextBox.Name = "MargemMediaLucroEstoqueProdTextBox"
        Me.MargemMediaLucroEstoqueProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MargemMediaLucroEstoqueProdTextBox.TabIndex = 77
        '
        'ServicoVendaProdTextBox
        '
        Me.ServicoVendaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ServicoVendaProd", True))
        Me.ServicoVendaProdTextBox.Location = New System.Drawing.Point(231, 1162)
        Me.ServicoVendaProdTextBox.Name = "ServicoVendaProdTextBox"
        Me.ServicoVendaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ServicoVendaProdTextBox.TabIndex = 79
        '
        'PrUnitCustoProdTextBox
        '
        Me.PrUnitCustoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrUnitCustoProd", True))
        Me.PrUnitCustoProdTextBox.Location = New System.Drawing.Point(231, 1191)
        Me.PrUnitCustoProdTextBox.Name = "PrUnitCustoProdTextBox"
        Me.PrUnitCustoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PrUnitCustoProdTextBox.TabIndex = 81
        '
        'PrTotalCustoProdTextBox
        '
        Me.PrTotalCustoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrTotalCustoProd", True))
        Me.PrTotalCustoProdTextBox.Location = New System.Drawing.Point(231, 1220)
        Me.PrTotalCustoProdTextBox.Name = "PrTotalCustoProdTextBox"
        Me.PrTotalCustoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PrTotalCustoProdTextBox.TabIndex = 83
        '
        'MargemLucroProdTextBox
        '
        Me.MargemLucroProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MargemLucroProd", True))
        Me.MargemLucroProdTextBox.Location = New System.Drawing.Point(231, 1249)
        Me.MargemLucroProdTextBox.Name = "MargemLucroProdTextBox"
        Me.MargemLucroProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MargemLucroProdTextBox.TabIndex = 85
        '
        'LucroRealProdTextBox
        '
        Me.LucroRealProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "LucroRealProd", True))
        Me.LucroRealProdTextBox.Location = New System.Drawing.Point(231, 1278)
        Me.LucroRealProdTextBox.Name = "LucroRealProdTextBox"
        Me.LucroRealProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LucroRealProdTextBox.TabIndex = 87
        '
        'IdFornecedorTextBox
        '
        Me.IdFornecedorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "IdFornecedor", True))
        Me.IdFornecedorTextBox.Location = New System.Drawing.Point(231, 1307)
        Me.IdFornecedorTextBox.Name = "IdFornecedorTextBox"
        Me.IdFornecedorTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IdFornecedorTextBox.TabIndex = 89
        '
        'NomeFornecedorProdTextBox
        '
        Me.NomeFornecedorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "NomeFornecedorProd", True))
        Me.NomeFornecedorProdTextBox.Location = New System.Drawing.Point(231, 1336)
        Me.NomeFornecedorProdTextBox.Name = "NomeFornecedorProdTextBox"
        Me.NomeFornecedorProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomeFornecedorProdTextBox.TabIndex = 91
        '
        'GrupoProdTextBox
        '
        Me.GrupoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "GrupoProd", True))
        Me.GrupoProdTextBox.Location = New System.Drawing.Point(231, 1365)
        Me.GrupoProdTextBox.Name = "GrupoProdTextBox"
        Me.GrupoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.GrupoProdTextBox.TabIndex = 93
        '
        'SubGrupoProdTextBox
        '
        Me.SubGrupoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "SubGrupoProd", True))
        Me.SubGrupoProdTextBox.Location = New System.Drawing.Point(231, 1394)
        Me.SubGrupoProdTextBox.Name = "SubGrupoProdTextBox"
        Me.SubGrupoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SubGrupoProdTextBox.TabIndex = 95
        '
        'TAB_VENDA_PRODUTOSDataGridView
        '
        Me.TAB_VENDA_PRODUTOSDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.TAB_VENDA_PRODUTOSDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.TAB_VENDA_PRODUTOSDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDA_PRODUTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PRODUTOSDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PRODUTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nItemProd, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn48, Me.ValorLiquidoProd, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.CaixaProd, Me.FormaPagProd, Me.UsuarioProd, Me.TipoPrazoProd, Me.StatusProd, Me.DataCancelProd, Me.TipoVendaProd, Me.CodCliProd, Me.PreSaldoProd, Me.ServicoVendaProd, Me.DataGridViewTextBoxColumn63, Me.PrUnitCustoProd, Me.PrTotalCustoProd, Me.MargemLucroProd, Me.LucroRealProd, Me.DataGridViewTextBoxColumn64})
        Me.TAB_VENDA_PRODUTOSDataGridView.DataSource = Me.TAB_VENDA_PRODUTOSBindingSource
        Me.TAB_VENDA_PRODUTOSDataGridView.GridColor = System.Drawing.SystemColors.MenuHighlight
        Me.TAB_VENDA_PRODUTOSDataGridView.Location = New System.Drawing.Point(4, 323)
        Me.TAB_VENDA_PRODUTOSDataGridView.Name = "TAB_VENDA_PRODUTOSDataGridView"
        Me.TAB_VENDA_PRODUTOSDataGridView.ReadOnly = True
        Me.TAB_VENDA_PRODUTOSDataGridView.Size = New System.Drawing.Size(999, 134)
        Me.TAB_VENDA_PRODUTOSDataGridView.TabIndex = 246
        '
        'nItemProd
        '
        Me.nItemProd.DataPropertyName = "nItemProd"
        Me.nItemProd.HeaderText = "Nº Item"
        Me.nItemProd.Name = "nItemProd"
        Me.nItemProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "CodigoBarrasProd"
        Me.DataGridViewTextBoxColumn40.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn40.HeaderText = "Cód. Barras"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 130
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "ProdutoProd"
        Me.DataGridViewTextBoxColumn41.FillWeight = 380.0!
        Me.DataGridViewTextBoxColumn41.HeaderText = "Produto/Desc."
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 380
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "UNProd"
        Me.DataGridViewTextBoxColumn42.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn42.HeaderText = "UN"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 40
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "QuantidadeProd"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn43.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn43.HeaderText = "Qtd"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 60
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "PrecoUntProd"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn44.HeaderText = "Pr. Unit."
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "DescontoProd"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn50.HeaderText = "Desconto"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "PrecoTotalProd"
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn45.HeaderText = "Pr. Total"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "VendedorProd"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Vendedor"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MarcaProd"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Marca/Fabr."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "CorProd"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Cor"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'ValorLiquidoProd
        '
        Me.ValorLiquidoProd.DataPropertyName = "ValorLiquidoProd"
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.ValorLiquidoProd.DefaultCellStyle = DataGridViewCellStyle12
        Me.ValorLiquidoProd.HeaderText = "Valor Liquido"
        Me.ValorLiquidoProd.Name = "ValorLiquidoProd"
        Me.ValorLiquidoProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TamanhoProd"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tamanho"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PesoProd"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Peso"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LocalizacaoProd"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Localizacao"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "QuantVarejoProd"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Quant.Varejo"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "QuantDepositoProd"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Quant. Depos."
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "DataProd"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DescPercentualItemProd"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn18.HeaderText = "Desc.%"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "TipoDeQuantidadeProd"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Tipo Qtd"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "CasasDecimaisProd"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Casas Dec."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "AliquotaProd"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Aliquota"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "TributosProd"
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn61.HeaderText = "Tributos"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "ImpostosProd"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn62.HeaderText = "Impostos"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'CaixaProd
        '
        Me.CaixaProd.DataPropertyName = "CaixaProd"
        Me.CaixaProd.HeaderText = "Caixa"
        Me.CaixaProd.Name = "CaixaProd"
        Me.CaixaProd.ReadOnly = True
        '
        'FormaPagProd
        '
        Me.FormaPagProd.DataPropertyName = "FormaPagProd"
        Me.FormaPagProd.HeaderText = "Forma Pag"
        Me.FormaPagProd.Name = "FormaPagProd"
        Me.FormaPagProd.ReadOnly = True
        '
        'UsuarioProd
        '
        Me.UsuarioProd.DataPropertyName = "UsuarioProd"
        Me.UsuarioProd.HeaderText = "Usuário"
        Me.UsuarioProd.Name = "UsuarioProd"
        Me.UsuarioProd.ReadOnly = True
        '
        'TipoPrazoProd
        '
        Me.TipoPrazoProd.DataPropertyName = "TipoPrazoProd"
        Me.TipoPrazoProd.HeaderText = "Tipo Prazo"
        Me.TipoPrazoProd.Name = "TipoPrazoProd"
        Me.TipoPrazoProd.ReadOnly = True
        '
        'StatusProd
        '
        Me.StatusProd.DataPropertyName = "StatusProd"
        Me.StatusProd.HeaderText = "Status"
        Me.StatusProd.Name = "StatusProd"
        Me.StatusProd.ReadOnly = True
        '
        'DataCancelProd
        '
        Me.DataCancelProd.DataPropertyName = "DataCancelProd"
        Me.DataCancelProd.HeaderText = "Data Cancel"
        Me.DataCancelProd.Name = "DataCancelProd"
        Me.DataCancelProd.ReadOnly = True
        '
        'TipoVendaProd
        '
        Me.TipoVendaProd.DataPropertyName = "TipoVendaProd"
        Me.TipoVendaProd.HeaderText = "Tipo Venda"
        Me.TipoVendaProd.Name = "TipoVendaProd"
        Me.TipoVendaProd.ReadOnly = True
        '
        'CodCliProd
        '
        Me.CodCliProd.DataPropertyName = "CodCliProd"
        Me.CodCliProd.HeaderText = "Código Cliente"
        Me.CodCliProd.Name = "CodCliProd"
        Me.CodCliProd.ReadOnly = True
        '
        'PreSaldoProd
        '
        Me.PreSaldoProd.DataPropertyName = "PreSaldoProd"
        Me.PreSaldoProd.HeaderText = "Pré Saldo"
        Me.PreSaldoProd.Name = "PreSaldoProd"
        Me.PreSaldoProd.ReadOnly = True
        '
        'ServicoVendaProd
        '
        Me.ServicoVendaProd.DataPropertyName = "ServicoVendaProd"
        Me.ServicoVendaProd.HeaderText = "Servicos"
        Me.ServicoVendaProd.Name = "ServicoVendaProd"
        Me.ServicoVendaProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "PedidoVendaProduto"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Pedido"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'PrUnitCustoProd
        '
        Me.PrUnitCustoProd.DataPropertyName = "PrUnitCustoProd"
        Me.PrUnitCustoProd.HeaderText = "PrUnitCustoProd"
        Me.PrUnitCustoProd.Name = "PrUnitCustoProd"
        Me.PrUnitCustoProd.ReadOnly = True
        '
        'PrTotalCustoProd
        '
        Me.PrTotalCustoProd.DataPropertyName = "PrTotalCustoProd"
        Me.PrTotalCustoProd.HeaderText = "PrTotalCustoProd"
        Me.PrTotalCustoProd.Name = "PrTotalCustoProd"
        Me.PrTotalCustoProd.ReadOnly = True
        '
        'MargemLucroProd
        '
        Me.MargemLucroProd.DataPropertyName = "MargemLucroProd"
        Me.MargemLucroProd.HeaderText = "MargemLucroProd"
        Me.MargemLucroProd.Name = "MargemLucroProd"
        Me.MargemLucroProd.ReadOnly = True
        '
        'LucroRealProd
        '
        Me.LucroRealProd.DataPropertyName = "LucroRealProd"
        Me.LucroRealProd.HeaderText = "LucroRealProd"
        Me.LucroRealProd.Name = "LucroRealProd"
        Me.LucroRealProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ControleProduto"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.ForeColor = System.Drawing.Color.Silver
        Me.Button6.Location = New System.Drawing.Point(418, 109)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(127, 33)
        Me.Button6.TabIndex = 247
        Me.Button6.Text = "Buscar Venda"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PedidoVendaTextBox
        '
        Me.PedidoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "PedidoVenda", True))
        Me.PedidoVendaTextBox.Location = New System.Drawing.Point(398, 1)
        Me.PedidoVendaTextBox.Name = "PedidoVendaTextBox"
        Me.PedidoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PedidoVendaTextBox.TabIndex = 14
        '
        'TAB_VENDABindingSource
        '
        Me.TAB_VENDABindingSource.DataMember = "TAB_VENDA"
        Me.TAB_VENDABindingSource.DataSource = Me._OBSATODataSet
        '
        'StatusVendaOrcPreVendaTextBox
        '
        Me.StatusVendaOrcPreVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "StatusVendaOrcPreVenda", True))
        Me.StatusVendaOrcPreVendaTextBox.Location = New System.Drawing.Point(532, 0)
        Me.StatusVendaOrcPreVendaTextBox.Name = "StatusVendaOrcPreVendaTextBox"
        Me.StatusVendaOrcPreVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.StatusVendaOrcPreVendaTextBox.TabIndex = 14
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.ForeColor = System.Drawing.Color.Silver
        Me.Button7.Location = New System.Drawing.Point(554, 109)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(87, 33)
        Me.Button7.TabIndex = 248
        Me.Button7.Text = "Excluir"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TipoOperacaoPagTextBox
        '
        Me.TipoOperacaoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "TipoOperacaoPag", True))
        Me.TipoOperacaoPagTextBox.Location = New System.Drawing.Point(321, 0)
        Me.TipoOperacaoPagTextBox.Name = "TipoOperacaoPagTextBox"
        Me.TipoOperacaoPagTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoOperacaoPagTextBox.TabIndex = 14
        '
        'TAB_VENDA_PAGAMENTOSTableAdapter
        '
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA4TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Nothing
        Me.TableAdapterManager.TAB_EMPRESATableAdapter = Nothing
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Nothing
        Me.TableAdapterManager.TAB_FORMA_PAG_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_FORNECEDORTableAdapter = Nothing
        Me.TableAdapterManager.TAB_HAVER_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PAGARTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PRODUTOS_SUBSTTableAdapter = Nothing
        Me.TableAdapterManager.TAB_RECEBERTableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Me.TAB_VENDA_PAGAMENTOSTableAdapter
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_VENDA_PRODUTOSTableAdapter
        '
        Me.TAB_VENDA_PRODUTOSTableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDATableAdapter
        '
        Me.TAB_VENDATableAdapter.ClearBeforeFill = True
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "ARQUIVO"
        '
        'EDITARToolStripMenuItem
        '
        Me.EDITARToolStripMenuItem.Name = "EDITARToolStripMenuItem"
        Me.EDITARToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.EDITARToolStripMenuItem.Text = "EDITAR"
        '
        'EXIBIRToolStripMenuItem
        '
        Me.EXIBIRToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecarregaCaixaToolStripMenuItem})
        Me.EXIBIRToolStripMenuItem.Name = "EXIBIRToolStripMenuItem"
        Me.EXIBIRToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.EXIBIRToolStripMenuItem.Text = "EXIBIR"
        '
        'RecarregaCaixaToolStripMenuItem
        '
        Me.RecarregaCaixaToolStripMenuItem.Name = "RecarregaCaixaToolStripMenuItem"
        Me.RecarregaCaixaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RecarregaCaixaToolStripMenuItem.Text = "Recarrega Caixa"
        '
        'CaixaPDV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 561)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TAB_VENDA_PRODUTOSDataGridView)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelRecVista)
        Me.Controls.Add(Me.LabelRecPrazo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LabelVendaPrazo)
        Me.Controls.Add(Me.LabelVendaVista)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label5TotVista)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LabelTotPrazo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelVendas)
        Me.Controls.Add(Me.LabelRec)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TAB_VENDA_PAGAMENTOSDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(PedidoVendaLabel)
        Me.Controls.Add(Me.PedidoVendaTextBox)
        Me.Controls.Add(Me.StatusVendaOrcPreVendaTextBox)
        Me.Controls.Add(Me.TipoOperacaoPagTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "CaixaPDV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CaixaPDV"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
