Partial Class Registros
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label7 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim PedidoVendaProdutoLabel As System.Windows.Forms.Label
        Dim TipoVendaLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim ImpostosVendaLabel As System.Windows.Forms.Label
        Dim NumNFeVendaLabel As System.Windows.Forms.Label
        Dim ID_ChaveNFeVendaLabel As System.Windows.Forms.Label
        Dim DataVendaLabel As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Registros))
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LabelTotalVendaSemCupomNFCe = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelTotalVendaComCupomNFCe = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelTotalVenda = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelEmpresa = New System.Windows.Forms.Panel()
        Me.LabelConsultaVenda1 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButtonDesmarcaTodas = New System.Windows.Forms.Button()
        Me.ButtonNFceAutomatico = New System.Windows.Forms.Button()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.LablPesquisar = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxPesquiza = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelecionarVendaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelarVendaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperaçõesNFCeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InutilizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InutilizarNumeraçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirDiretorioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EDITARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltItensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltVendaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GravarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenumerarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizaValoresCuponsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiltrarCuponsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuponsEnviadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuponsNãoEnviadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadXmlNFCeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecarregaVendaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAB_VENDADataGridView = New System.Windows.Forms.DataGridView()
        Me.TAB_VENDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.PedidoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.PedidoVendaProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PRODUTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorLiquidoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.FiscalProd = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TipoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.SelecVendaTextBox = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ImpostosVendaTextBox = New System.Windows.Forms.TextBox()
        Me.NumNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ID_ChaveNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PAGAMENTOSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_VENDA_PAGAMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_VENDATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDATableAdapter()
        Me.TAB_VENDA_PRODUTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PRODUTOSTableAdapter()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DataVendaMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TentativaCupomVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxStatusVenda = New MetroFramework.Controls.MetroComboBox()
        Me.ComboBox1 = New MetroFramework.Controls.MetroComboBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelFiscalEmite = New System.Windows.Forms.Label()
        Me.LabelNormalEmite = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelTotalEmite = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MetroComboBox1USUARIO = New MetroFramework.Controls.MetroComboBox()
        Me.TABUSUARIOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_USUARIOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_USUARIOSTableAdapter()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercComissaoVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorComissaoVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerieNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoAmbNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID_ChaveNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nProtNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelecVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TentativaCupomVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CEPVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XmlVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VencimentosSegVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cnpjvenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label7 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        PedidoVendaProdutoLabel = New System.Windows.Forms.Label()
        TipoVendaLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        ImpostosVendaLabel = New System.Windows.Forms.Label()
        NumNFeVendaLabel = New System.Windows.Forms.Label()
        ID_ChaveNFeVendaLabel = New System.Windows.Forms.Label()
        DataVendaLabel = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Me.PanelEmpresa.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TAB_VENDADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABUSUARIOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Label7.Location = New System.Drawing.Point(127, 112)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(69, 18)
        Label7.TabIndex = 242
        Label7.Text = "&Data Fim"
        '
        'Label4
        '
        Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label4.AutoSize = True
        Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Label4.Location = New System.Drawing.Point(0, 112)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(82, 18)
        Label4.TabIndex = 241
        Label4.Text = "&Data Início"
        '
        'Label2
        '
        Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Label2.Location = New System.Drawing.Point(628, 112)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(100, 18)
        Label2.TabIndex = 237
        Label2.Text = "Status &Venda"
        '
        'PedidoVendaProdutoLabel
        '
        PedidoVendaProdutoLabel.AutoSize = True
        PedidoVendaProdutoLabel.Location = New System.Drawing.Point(318, 1)
        PedidoVendaProdutoLabel.Name = "PedidoVendaProdutoLabel"
        PedidoVendaProdutoLabel.Size = New System.Drawing.Size(170, 18)
        PedidoVendaProdutoLabel.TabIndex = 243
        PedidoVendaProdutoLabel.Text = "Pedido Venda Produto:"
        '
        'TipoVendaLabel
        '
        TipoVendaLabel.AutoSize = True
        TipoVendaLabel.Location = New System.Drawing.Point(616, 6)
        TipoVendaLabel.Name = "TipoVendaLabel"
        TipoVendaLabel.Size = New System.Drawing.Size(91, 18)
        TipoVendaLabel.TabIndex = 247
        TipoVendaLabel.Text = "Tipo Venda:"
        '
        'Label3
        '
        Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Label3.Location = New System.Drawing.Point(763, 115)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(68, 18)
        Label3.TabIndex = 259
        Label3.Text = "&Máquina"
        '
        'ImpostosVendaLabel
        '
        ImpostosVendaLabel.AutoSize = True
        ImpostosVendaLabel.Location = New System.Drawing.Point(645, 6)
        ImpostosVendaLabel.Name = "ImpostosVendaLabel"
        ImpostosVendaLabel.Size = New System.Drawing.Size(123, 18)
        ImpostosVendaLabel.TabIndex = 259
        ImpostosVendaLabel.Text = "Impostos Venda:"
        '
        'NumNFeVendaLabel
        '
        NumNFeVendaLabel.AutoSize = True
        NumNFeVendaLabel.Location = New System.Drawing.Point(595, 2)
        NumNFeVendaLabel.Name = "NumNFeVendaLabel"
        NumNFeVendaLabel.Size = New System.Drawing.Size(124, 18)
        NumNFeVendaLabel.TabIndex = 199
        NumNFeVendaLabel.Text = "Num NFe Venda:"
        '
        'ID_ChaveNFeVendaLabel
        '
        ID_ChaveNFeVendaLabel.AutoSize = True
        ID_ChaveNFeVendaLabel.Location = New System.Drawing.Point(350, 4)
        ID_ChaveNFeVendaLabel.Name = "ID_ChaveNFeVendaLabel"
        ID_ChaveNFeVendaLabel.Size = New System.Drawing.Size(157, 18)
        ID_ChaveNFeVendaLabel.TabIndex = 199
        ID_ChaveNFeVendaLabel.Text = "ID Chave NFe Venda:"
        '
        'DataVendaLabel
        '
        DataVendaLabel.AutoSize = True
        DataVendaLabel.Location = New System.Drawing.Point(552, 2)
        DataVendaLabel.Name = "DataVendaLabel"
        DataVendaLabel.Size = New System.Drawing.Size(91, 18)
        DataVendaLabel.TabIndex = 199
        DataVendaLabel.Text = "Data Venda:"
        '
        'Label8
        '
        Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Label8.Location = New System.Drawing.Point(881, 114)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(63, 18)
        Label8.TabIndex = 272
        Label8.Text = "Usuário"
        '
        'LabelTotalVendaSemCupomNFCe
        '
        Me.LabelTotalVendaSemCupomNFCe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTotalVendaSemCupomNFCe.AutoSize = True
        Me.LabelTotalVendaSemCupomNFCe.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalVendaSemCupomNFCe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTotalVendaSemCupomNFCe.Location = New System.Drawing.Point(318, 746)
        Me.LabelTotalVendaSemCupomNFCe.Name = "LabelTotalVendaSemCupomNFCe"
        Me.LabelTotalVendaSemCupomNFCe.Size = New System.Drawing.Size(41, 21)
        Me.LabelTotalVendaSemCupomNFCe.TabIndex = 240
        Me.LabelTotalVendaSemCupomNFCe.Text = "0,00"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(318, 726)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(279, 21)
        Me.Label6.TabIndex = 239
        Me.Label6.Text = "Total de Vendas sem NFCe Recebido "
        '
        'LabelTotalVendaComCupomNFCe
        '
        Me.LabelTotalVendaComCupomNFCe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTotalVendaComCupomNFCe.AutoSize = True
        Me.LabelTotalVendaComCupomNFCe.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalVendaComCupomNFCe.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelTotalVendaComCupomNFCe.Location = New System.Drawing.Point(12, 746)
        Me.LabelTotalVendaComCupomNFCe.Name = "LabelTotalVendaComCupomNFCe"
        Me.LabelTotalVendaComCupomNFCe.Size = New System.Drawing.Size(41, 21)
        Me.LabelTotalVendaComCupomNFCe.TabIndex = 238
        Me.LabelTotalVendaComCupomNFCe.Text = "0,00"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label5.Location = New System.Drawing.Point(8, 726)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(241, 21)
        Me.Label5.TabIndex = 235
        Me.Label5.Text = "&Total de Vendas NFCe Recebido"
        '
        'LabelTotalVenda
        '
        Me.LabelTotalVenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTotalVenda.AutoSize = True
        Me.LabelTotalVenda.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalVenda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalVenda.Location = New System.Drawing.Point(667, 746)
        Me.LabelTotalVenda.Name = "LabelTotalVenda"
        Me.LabelTotalVenda.Size = New System.Drawing.Size(41, 21)
        Me.LabelTotalVenda.TabIndex = 234
        Me.LabelTotalVenda.Text = "0,00"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(667, 726)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 21)
        Me.Label1.TabIndex = 229
        Me.Label1.Text = "Total de Vendas:"
        '
        'PanelEmpresa
        '
        Me.PanelEmpresa.BackColor = System.Drawing.Color.White
        Me.PanelEmpresa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelEmpresa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEmpresa.Controls.Add(Me.LabelConsultaVenda1)
        Me.PanelEmpresa.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEmpresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelEmpresa.Location = New System.Drawing.Point(0, 28)
        Me.PanelEmpresa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelEmpresa.Name = "PanelEmpresa"
        Me.PanelEmpresa.Size = New System.Drawing.Size(1005, 72)
        Me.PanelEmpresa.TabIndex = 233
        '
        'LabelConsultaVenda1
        '
        Me.LabelConsultaVenda1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelConsultaVenda1.AutoSize = True
        Me.LabelConsultaVenda1.BackColor = System.Drawing.Color.Transparent
        Me.LabelConsultaVenda1.Font = New System.Drawing.Font("Segoe UI Semilight", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelConsultaVenda1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelConsultaVenda1.Location = New System.Drawing.Point(266, 24)
        Me.LabelConsultaVenda1.Name = "LabelConsultaVenda1"
        Me.LabelConsultaVenda1.Size = New System.Drawing.Size(270, 40)
        Me.LabelConsultaVenda1.TabIndex = 199
        Me.LabelConsultaVenda1.Text = "&Registros de Vendas"
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(849, 654)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(152, 43)
        Me.Button12.TabIndex = 264
        Me.Button12.Text = "&Atualiza NFCe"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Green
        Me.Button8.Location = New System.Drawing.Point(457, 231)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(166, 48)
        Me.Button8.TabIndex = 251
        Me.Button8.Text = "Nota Fiscal Eletrônica"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button7.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(313, 231)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(138, 48)
        Me.Button7.TabIndex = 250
        Me.Button7.Text = "Filtrar Recentemente Autorizadas"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button6.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(169, 231)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(138, 48)
        Me.Button6.TabIndex = 249
        Me.Button6.Text = "Filtrar Selecionadas"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ButtonDesmarcaTodas
        '
        Me.ButtonDesmarcaTodas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonDesmarcaTodas.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonDesmarcaTodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDesmarcaTodas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDesmarcaTodas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDesmarcaTodas.ForeColor = System.Drawing.Color.White
        Me.ButtonDesmarcaTodas.Location = New System.Drawing.Point(630, 231)
        Me.ButtonDesmarcaTodas.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonDesmarcaTodas.Name = "ButtonDesmarcaTodas"
        Me.ButtonDesmarcaTodas.Size = New System.Drawing.Size(138, 48)
        Me.ButtonDesmarcaTodas.TabIndex = 248
        Me.ButtonDesmarcaTodas.Text = "Desmarcar Todas"
        Me.ButtonDesmarcaTodas.UseVisualStyleBackColor = False
        '
        'ButtonNFceAutomatico
        '
        Me.ButtonNFceAutomatico.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonNFceAutomatico.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonNFceAutomatico.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNFceAutomatico.Enabled = False
        Me.ButtonNFceAutomatico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNFceAutomatico.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNFceAutomatico.ForeColor = System.Drawing.Color.White
        Me.ButtonNFceAutomatico.Location = New System.Drawing.Point(5, 231)
        Me.ButtonNFceAutomatico.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonNFceAutomatico.Name = "ButtonNFceAutomatico"
        Me.ButtonNFceAutomatico.Size = New System.Drawing.Size(159, 48)
        Me.ButtonNFceAutomatico.TabIndex = 247
        Me.ButtonNFceAutomatico.Text = "Envia Cupons NFCe Selecionados Automáticos"
        Me.ButtonNFceAutomatico.UseVisualStyleBackColor = False
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DateTimePicker3.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(130, 133)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(126, 25)
        Me.DateTimePicker3.TabIndex = 232
        '
        'LablPesquisar
        '
        Me.LablPesquisar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LablPesquisar.AutoSize = True
        Me.LablPesquisar.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LablPesquisar.Location = New System.Drawing.Point(271, 100)
        Me.LablPesquisar.Name = "LablPesquisar"
        Me.LablPesquisar.Size = New System.Drawing.Size(165, 18)
        Me.LablPesquisar.TabIndex = 228
        Me.LablPesquisar.Text = "&Pesquisar por Pedido "
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(3, 133)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 25)
        Me.DateTimePicker1.TabIndex = 227
        '
        'TextBoxPesquiza
        '
        Me.TextBoxPesquiza.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBoxPesquiza.BackColor = System.Drawing.Color.White
        Me.TextBoxPesquiza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPesquiza.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPesquiza.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBoxPesquiza.Location = New System.Drawing.Point(274, 120)
        Me.TextBoxPesquiza.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBoxPesquiza.Name = "TextBoxPesquiza"
        Me.TextBoxPesquiza.Size = New System.Drawing.Size(350, 43)
        Me.TextBoxPesquiza.TabIndex = 225
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EDITARToolStripMenuItem, Me.FiltrarCuponsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(3, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1005, 28)
        Me.MenuStrip1.TabIndex = 226
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelecionarVendaToolStripMenuItem, Me.CancelarVendaToolStripMenuItem, Me.OperaçõesNFCeToolStripMenuItem, Me.AbrirDiretorioToolStripMenuItem})
        Me.FileMenu.ForeColor = System.Drawing.Color.White
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(79, 24)
        Me.FileMenu.Text = "&ARQUIVO"
        '
        'SelecionarVendaToolStripMenuItem
        '
        Me.SelecionarVendaToolStripMenuItem.Name = "SelecionarVendaToolStripMenuItem"
        Me.SelecionarVendaToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.SelecionarVendaToolStripMenuItem.Text = "&Selecionar Venda"
        '
        'CancelarVendaToolStripMenuItem
        '
        Me.CancelarVendaToolStripMenuItem.Name = "CancelarVendaToolStripMenuItem"
        Me.CancelarVendaToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.CancelarVendaToolStripMenuItem.Text = "Cancelar Venda"
        '
        'OperaçõesNFCeToolStripMenuItem
        '
        Me.OperaçõesNFCeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimirToolStripMenuItem, Me.CancelarToolStripMenuItem, Me.InutilizarToolStripMenuItem, Me.ConsultarToolStripMenuItem, Me.InutilizarNumeraçãoToolStripMenuItem})
        Me.OperaçõesNFCeToolStripMenuItem.Name = "OperaçõesNFCeToolStripMenuItem"
        Me.OperaçõesNFCeToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.OperaçõesNFCeToolStripMenuItem.Text = "Operações NFCe"
        '
        'ImprimirToolStripMenuItem
        '
        Me.ImprimirToolStripMenuItem.Name = "ImprimirToolStripMenuItem"
        Me.ImprimirToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.ImprimirToolStripMenuItem.Text = "Enviar(&Imprimir)"
        '
        'CancelarToolStripMenuItem
        '
        Me.CancelarToolStripMenuItem.Name = "CancelarToolStripMenuItem"
        Me.CancelarToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.CancelarToolStripMenuItem.Text = "Cancelar"
        '
        'InutilizarToolStripMenuItem
        '
        Me.InutilizarToolStripMenuItem.Name = "InutilizarToolStripMenuItem"
        Me.InutilizarToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.InutilizarToolStripMenuItem.Text = "Inutilizar"
        '
        'ConsultarToolStripMenuItem
        '
        Me.ConsultarToolStripMenuItem.Name = "ConsultarToolStripMenuItem"
        Me.ConsultarToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.ConsultarToolStripMenuItem.Text = "Consultar"
        '
        'InutilizarNumeraçãoToolStripMenuItem
        '
        Me.InutilizarNumeraçãoToolStripMenuItem.Name = "InutilizarNumeraçãoToolStripMenuItem"
        Me.InutilizarNumeraçãoToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.InutilizarNumeraçãoToolStripMenuItem.Text = "Inutilizar Numeração"
        '
        'AbrirDiretorioToolStripMenuItem
        '
        Me.AbrirDiretorioToolStripMenuItem.Name = "AbrirDiretorioToolStripMenuItem"
        Me.AbrirDiretorioToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.AbrirDiretorioToolStripMenuItem.Text = "Abrir Diretorio"
        '
        'EDITARToolStripMenuItem
        '
        Me.EDITARToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltItensToolStripMenuItem, Me.AltVendaToolStripMenuItem, Me.GravarToolStripMenuItem, Me.RenumerarToolStripMenuItem, Me.AtualizaValoresCuponsToolStripMenuItem})
        Me.EDITARToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.EDITARToolStripMenuItem.Name = "EDITARToolStripMenuItem"
        Me.EDITARToolStripMenuItem.Size = New System.Drawing.Size(68, 24)
        Me.EDITARToolStripMenuItem.Text = "EDITAR"
        '
        'AltItensToolStripMenuItem
        '
        Me.AltItensToolStripMenuItem.Name = "AltItensToolStripMenuItem"
        Me.AltItensToolStripMenuItem.Size = New System.Drawing.Size(226, 24)
        Me.AltItensToolStripMenuItem.Text = "Alt Itens"
        '
        'AltVendaToolStripMenuItem
        '
        Me.AltVendaToolStripMenuItem.Name = "AltVendaToolStripMenuItem"
        Me.AltVendaToolStripMenuItem.Size = New System.Drawing.Size(226, 24)
        Me.AltVendaToolStripMenuItem.Text = "Alt venda"
        '
        'GravarToolStripMenuItem
        '
        Me.GravarToolStripMenuItem.Name = "GravarToolStripMenuItem"
        Me.GravarToolStripMenuItem.Size = New System.Drawing.Size(226, 24)
        Me.GravarToolStripMenuItem.Text = "Gravar"
        '
        'RenumerarToolStripMenuItem
        '
        Me.RenumerarToolStripMenuItem.Name = "RenumerarToolStripMenuItem"
        Me.RenumerarToolStripMenuItem.Size = New System.Drawing.Size(226, 24)
        Me.RenumerarToolStripMenuItem.Text = "Renumerar"
        '
        'AtualizaValoresCuponsToolStripMenuItem
        '
        Me.AtualizaValoresCuponsToolStripMenuItem.Name = "AtualizaValoresCuponsToolStripMenuItem"
        Me.AtualizaValoresCuponsToolStripMenuItem.Size = New System.Drawing.Size(226, 24)
        Me.AtualizaValoresCuponsToolStripMenuItem.Text = "Atualiza Valores Cupons"
        '
        'FiltrarCuponsToolStripMenuItem
        '
        Me.FiltrarCuponsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CuponsEnviadosToolStripMenuItem, Me.CuponsNãoEnviadosToolStripMenuItem, Me.DownloadXmlNFCeToolStripMenuItem, Me.RecarregaVendaToolStripMenuItem})
        Me.FiltrarCuponsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FiltrarCuponsToolStripMenuItem.Name = "FiltrarCuponsToolStripMenuItem"
        Me.FiltrarCuponsToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.FiltrarCuponsToolStripMenuItem.Text = "EXIBIR"
        '
        'CuponsEnviadosToolStripMenuItem
        '
        Me.CuponsEnviadosToolStripMenuItem.Name = "CuponsEnviadosToolStripMenuItem"
        Me.CuponsEnviadosToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.CuponsEnviadosToolStripMenuItem.Text = "Cupons Enviados"
        '
        'CuponsNãoEnviadosToolStripMenuItem
        '
        Me.CuponsNãoEnviadosToolStripMenuItem.Name = "CuponsNãoEnviadosToolStripMenuItem"
        Me.CuponsNãoEnviadosToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.CuponsNãoEnviadosToolStripMenuItem.Text = "Cupons Não Enviados"
        '
        'DownloadXmlNFCeToolStripMenuItem
        '
        Me.DownloadXmlNFCeToolStripMenuItem.Name = "DownloadXmlNFCeToolStripMenuItem"
        Me.DownloadXmlNFCeToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.DownloadXmlNFCeToolStripMenuItem.Text = "Download Xml NFCe"
        '
        'RecarregaVendaToolStripMenuItem
        '
        Me.RecarregaVendaToolStripMenuItem.BackColor = System.Drawing.Color.Navy
        Me.RecarregaVendaToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RecarregaVendaToolStripMenuItem.Name = "RecarregaVendaToolStripMenuItem"
        Me.RecarregaVendaToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.RecarregaVendaToolStripMenuItem.Text = "Recarrega Venda"
        '
        'TAB_VENDADataGridView
        '
        Me.TAB_VENDADataGridView.AllowUserToAddRows = False
        Me.TAB_VENDADataGridView.AllowUserToDeleteRows = False
        Me.TAB_VENDADataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDADataGridView.AutoGenerateColumns = False
        Me.TAB_VENDADataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.TAB_VENDADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.PercComissaoVenda, Me.ValorComissaoVenda, Me.SerieNFeVenda, Me.NumNFeVenda, Me.TipoAmbNFeVenda, Me.ModNFeVenda, Me.ID_ChaveNFeVenda, Me.nProtNFeVenda, Me.SelecVenda, Me.TentativaCupomVenda, Me.CEPVenda, Me.XmlVenda, Me.VencimentosSegVenda, Me.cnpjvenda})
        Me.TAB_VENDADataGridView.DataSource = Me.TAB_VENDABindingSource
        Me.TAB_VENDADataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TAB_VENDADataGridView.Location = New System.Drawing.Point(3, 285)
        Me.TAB_VENDADataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TAB_VENDADataGridView.Name = "TAB_VENDADataGridView"
        Me.TAB_VENDADataGridView.ReadOnly = True
        Me.TAB_VENDADataGridView.Size = New System.Drawing.Size(999, 156)
        Me.TAB_VENDADataGridView.TabIndex = 230
        '
        'TAB_VENDABindingSource
        '
        Me.TAB_VENDABindingSource.DataMember = "TAB_VENDA"
        Me.TAB_VENDABindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 699)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1005, 22)
        Me.StatusStrip1.TabIndex = 243
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'PedidoVendaTextBox
        '
        Me.PedidoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "PedidoVenda", True))
        Me.PedidoVendaTextBox.Location = New System.Drawing.Point(447, 1)
        Me.PedidoVendaTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PedidoVendaTextBox.Name = "PedidoVendaTextBox"
        Me.PedidoVendaTextBox.Size = New System.Drawing.Size(97, 25)
        Me.PedidoVendaTextBox.TabIndex = 200
        '
        'PedidoVendaProdutoTextBox
        '
        Me.PedidoVendaProdutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PedidoVendaProduto", True))
        Me.PedidoVendaProdutoTextBox.Location = New System.Drawing.Point(526, 0)
        Me.PedidoVendaProdutoTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PedidoVendaProdutoTextBox.Name = "PedidoVendaProdutoTextBox"
        Me.PedidoVendaProdutoTextBox.Size = New System.Drawing.Size(97, 25)
        Me.PedidoVendaProdutoTextBox.TabIndex = 244
        '
        'TAB_VENDA_PRODUTOSBindingSource
        '
        Me.TAB_VENDA_PRODUTOSBindingSource.DataMember = "TAB_VENDA_TAB_VENDA_PRODUTOS"
        Me.TAB_VENDA_PRODUTOSBindingSource.DataSource = Me.TAB_VENDABindingSource
        '
        'TAB_VENDA_PRODUTOSDataGridView
        '
        Me.TAB_VENDA_PRODUTOSDataGridView.AllowUserToAddRows = False
        Me.TAB_VENDA_PRODUTOSDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.TAB_VENDA_PRODUTOSDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TAB_VENDA_PRODUTOSDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDA_PRODUTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PRODUTOSDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PRODUTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nItemProd, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn48, Me.ValorLiquidoProd, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.CaixaProd, Me.FormaPagProd, Me.UsuarioProd, Me.TipoPrazoProd, Me.StatusProd, Me.DataCancelProd, Me.TipoVendaProd, Me.CodCliProd, Me.PreSaldoProd, Me.ServicoVendaProd, Me.DataGridViewTextBoxColumn63, Me.PrUnitCustoProd, Me.PrTotalCustoProd, Me.MargemLucroProd, Me.LucroRealProd, Me.FiscalProd, Me.DataGridViewTextBoxColumn64})
        Me.TAB_VENDA_PRODUTOSDataGridView.DataSource = Me.TAB_VENDA_PRODUTOSBindingSource
        Me.TAB_VENDA_PRODUTOSDataGridView.GridColor = System.Drawing.SystemColors.MenuHighlight
        Me.TAB_VENDA_PRODUTOSDataGridView.Location = New System.Drawing.Point(3, 540)
        Me.TAB_VENDA_PRODUTOSDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TAB_VENDA_PRODUTOSDataGridView.Name = "TAB_VENDA_PRODUTOSDataGridView"
        Me.TAB_VENDA_PRODUTOSDataGridView.ReadOnly = True
        Me.TAB_VENDA_PRODUTOSDataGridView.Size = New System.Drawing.Size(999, 110)
        Me.TAB_VENDA_PRODUTOSDataGridView.TabIndex = 245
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
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn43.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn43.HeaderText = "Qtd"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 60
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "PrecoUntProd"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn44.HeaderText = "Pr. Unit."
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "DescontoProd"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn50.HeaderText = "Desconto"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "PrecoTotalProd"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle6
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MarcaProd"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Marca/Fabr."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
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
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.ValorLiquidoProd.DefaultCellStyle = DataGridViewCellStyle7
        Me.ValorLiquidoProd.HeaderText = "Valor Liquido"
        Me.ValorLiquidoProd.Name = "ValorLiquidoProd"
        Me.ValorLiquidoProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TamanhoProd"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tamanho"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PesoProd"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Peso"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LocalizacaoProd"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Localizacao"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "QuantVarejoProd"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Quant.Varejo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "QuantDepositoProd"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Quant. Depos."
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DataProd"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DescPercentualItemProd"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn9.HeaderText = "Desc.%"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TipoDeQuantidadeProd"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Tipo Qtd"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CasasDecimaisProd"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Casas Dec."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "AliquotaProd"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Aliquota"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "TributosProd"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn61.HeaderText = "Tributos"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "ImpostosProd"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle10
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
        'FiscalProd
        '
        Me.FiscalProd.DataPropertyName = "FiscalProd"
        Me.FiscalProd.HeaderText = "FiscalProd"
        Me.FiscalProd.Name = "FiscalProd"
        Me.FiscalProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ControleProduto"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(5, 176)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 47)
        Me.Button1.TabIndex = 246
        Me.Button1.Text = "Envia              NFCe"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button2.BackColor = System.Drawing.Color.Goldenrod
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(313, 176)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 47)
        Me.Button2.TabIndex = 247
        Me.Button2.Text = "&Imprimir Segunda Via Não Fiscal"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(934, 1)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(71, 24)
        Me.Button3.TabIndex = 248
        Me.Button3.Text = "&X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button4.BackColor = System.Drawing.Color.DarkOrange
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(774, 232)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(152, 47)
        Me.Button4.TabIndex = 249
        Me.Button4.Text = "&Alterar Pedido"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(169, 176)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(138, 47)
        Me.Button5.TabIndex = 250
        Me.Button5.Text = "&Imprimir Segunda Via Cupom(NFCe)"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TipoVendaTextBox
        '
        Me.TipoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TipoVenda", True))
        Me.TipoVendaTextBox.Location = New System.Drawing.Point(690, 1)
        Me.TipoVendaTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TipoVendaTextBox.Name = "TipoVendaTextBox"
        Me.TipoVendaTextBox.Size = New System.Drawing.Size(97, 25)
        Me.TipoVendaTextBox.TabIndex = 248
        '
        'SelecVendaTextBox
        '
        Me.SelecVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "SelecVenda", True))
        Me.SelecVendaTextBox.Location = New System.Drawing.Point(399, 0)
        Me.SelecVendaTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SelecVendaTextBox.Name = "SelecVendaTextBox"
        Me.SelecVendaTextBox.Size = New System.Drawing.Size(97, 25)
        Me.SelecVendaTextBox.TabIndex = 248
        '
        'Button9
        '
        Me.Button9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button9.BackColor = System.Drawing.Color.Purple
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(774, 176)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(152, 47)
        Me.Button9.TabIndex = 255
        Me.Button9.Text = "Cancelar Venda"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button10.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(457, 176)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(166, 47)
        Me.Button10.TabIndex = 256
        Me.Button10.Text = "&Cancelar Envio Cupom(NFCe)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prazo 24Hs"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button11.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(630, 176)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(138, 47)
        Me.Button11.TabIndex = 257
        Me.Button11.Text = "&Retorno do Cupom(NFCe)  + 24Hs"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'ImpostosVendaTextBox
        '
        Me.ImpostosVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ImpostosVenda", True))
        Me.ImpostosVendaTextBox.Location = New System.Drawing.Point(690, 0)
        Me.ImpostosVendaTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ImpostosVendaTextBox.Name = "ImpostosVendaTextBox"
        Me.ImpostosVendaTextBox.Size = New System.Drawing.Size(97, 25)
        Me.ImpostosVendaTextBox.TabIndex = 260
        '
        'NumNFeVendaTextBox
        '
        Me.NumNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "NumNFeVenda", True))
        Me.NumNFeVendaTextBox.Location = New System.Drawing.Point(699, 0)
        Me.NumNFeVendaTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumNFeVendaTextBox.Name = "NumNFeVendaTextBox"
        Me.NumNFeVendaTextBox.Size = New System.Drawing.Size(112, 25)
        Me.NumNFeVendaTextBox.TabIndex = 200
        '
        'ID_ChaveNFeVendaTextBox
        '
        Me.ID_ChaveNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ID_ChaveNFeVenda", True))
        Me.ID_ChaveNFeVendaTextBox.Location = New System.Drawing.Point(476, 1)
        Me.ID_ChaveNFeVendaTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ID_ChaveNFeVendaTextBox.Name = "ID_ChaveNFeVendaTextBox"
        Me.ID_ChaveNFeVendaTextBox.Size = New System.Drawing.Size(112, 25)
        Me.ID_ChaveNFeVendaTextBox.TabIndex = 200
        '
        'TAB_VENDA_PAGAMENTOSDataGridView
        '
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToAddRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToDeleteRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TAB_VENDA_PAGAMENTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn19, Me.DataPag, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.TAB_VENDA_PAGAMENTOSDataGridView.DataSource = Me.TAB_VENDA_PAGAMENTOSBindingSource
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Location = New System.Drawing.Point(3, 445)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Name = "TAB_VENDA_PAGAMENTOSDataGridView"
        Me.TAB_VENDA_PAGAMENTOSDataGridView.ReadOnly = True
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Size = New System.Drawing.Size(998, 92)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.TabIndex = 261
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ControlePag"
        Me.DataGridViewTextBoxColumn13.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 70
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DescricaoPag"
        Me.DataGridViewTextBoxColumn14.FillWeight = 350.0!
        Me.DataGridViewTextBoxColumn14.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 350
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ValorEntraPag"
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn15.HeaderText = "Valor"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ValorSaiPag"
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn16.HeaderText = "Saida"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ValorSaldoPag"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn17.HeaderText = "Saldo"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DescontosPag"
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn18.HeaderText = "Descontos"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "GeraContaPag"
        Me.DataGridViewCheckBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Gera"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "PedidoVendaPag"
        Me.DataGridViewTextBoxColumn19.HeaderText = "P Venda"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataPag
        '
        Me.DataPag.DataPropertyName = "DataPag"
        Me.DataPag.HeaderText = "DataPag"
        Me.DataPag.Name = "DataPag"
        Me.DataPag.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "StatusVendaPag"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MaquinaPag"
        Me.DataGridViewTextBoxColumn21.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "Máquina"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 150
        '
        'TAB_VENDA_PAGAMENTOSBindingSource
        '
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataMember = "TAB_VENDA_TAB_VENDA_PAGAMENTOS"
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataSource = Me.TAB_VENDABindingSource
        '
        'TAB_VENDATableAdapter
        '
        Me.TAB_VENDATableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDA_PRODUTOSTableAdapter
        '
        Me.TAB_VENDA_PRODUTOSTableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDA_PAGAMENTOSTableAdapter
        '
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DataVenda", True))
        Me.Label10.Location = New System.Drawing.Point(512, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 18)
        Me.Label10.TabIndex = 200
        Me.Label10.Text = "Data"
        '
        'DataVendaMaskedTextBox
        '
        Me.DataVendaMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DataVenda", True))
        Me.DataVendaMaskedTextBox.Location = New System.Drawing.Point(744, 1)
        Me.DataVendaMaskedTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataVendaMaskedTextBox.Name = "DataVendaMaskedTextBox"
        Me.DataVendaMaskedTextBox.Size = New System.Drawing.Size(112, 25)
        Me.DataVendaMaskedTextBox.TabIndex = 200
        '
        'TentativaCupomVendaTextBox
        '
        Me.TentativaCupomVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TentativaCupomVenda", True))
        Me.TentativaCupomVendaTextBox.Location = New System.Drawing.Point(834, -2)
        Me.TentativaCupomVendaTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TentativaCupomVendaTextBox.Name = "TentativaCupomVendaTextBox"
        Me.TentativaCupomVendaTextBox.Size = New System.Drawing.Size(112, 25)
        Me.TentativaCupomVendaTextBox.TabIndex = 200
        '
        'ComboBoxStatusVenda
        '
        Me.ComboBoxStatusVenda.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboBoxStatusVenda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxStatusVenda.DisplayMember = "DescricaoFormaPag"
        Me.ComboBoxStatusVenda.FormattingEnabled = True
        Me.ComboBoxStatusVenda.ItemHeight = 23
        Me.ComboBoxStatusVenda.Items.AddRange(New Object() {"TODAS", "EM ANDAMENTO", "CONCLUIDA", "VENDA ALTERADA", "CANCELADA"})
        Me.ComboBoxStatusVenda.Location = New System.Drawing.Point(631, 134)
        Me.ComboBoxStatusVenda.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxStatusVenda.Name = "ComboBoxStatusVenda"
        Me.ComboBoxStatusVenda.Size = New System.Drawing.Size(129, 29)
        Me.ComboBoxStatusVenda.TabIndex = 262
        Me.ComboBoxStatusVenda.ValueMember = "DescricaoFormaPag"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DisplayMember = "DescricaoFormaPag"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 23
        Me.ComboBox1.Items.AddRange(New Object() {"PDV01", "PDV02", "PDV03", "PDV04", "PDV05", "PDV06"})
        Me.ComboBox1.Location = New System.Drawing.Point(766, 134)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(112, 29)
        Me.ComboBox1.TabIndex = 263
        Me.ComboBox1.ValueMember = "DescricaoFormaPag"
        '
        'Button13
        '
        Me.Button13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(932, 176)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(70, 103)
        Me.Button13.TabIndex = 265
        Me.Button13.Text = "Sair"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(12, 667)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 18)
        Me.Label11.TabIndex = 266
        Me.Label11.Text = "Fiscal Emitido:"
        '
        'LabelFiscalEmite
        '
        Me.LabelFiscalEmite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelFiscalEmite.AutoSize = True
        Me.LabelFiscalEmite.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.LabelFiscalEmite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFiscalEmite.Location = New System.Drawing.Point(128, 660)
        Me.LabelFiscalEmite.Name = "LabelFiscalEmite"
        Me.LabelFiscalEmite.Size = New System.Drawing.Size(67, 32)
        Me.LabelFiscalEmite.TabIndex = 267
        Me.LabelFiscalEmite.Text = "0,00"
        '
        'LabelNormalEmite
        '
        Me.LabelNormalEmite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelNormalEmite.AutoSize = True
        Me.LabelNormalEmite.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.LabelNormalEmite.ForeColor = System.Drawing.Color.Green
        Me.LabelNormalEmite.Location = New System.Drawing.Point(387, 660)
        Me.LabelNormalEmite.Name = "LabelNormalEmite"
        Me.LabelNormalEmite.Size = New System.Drawing.Size(67, 32)
        Me.LabelNormalEmite.TabIndex = 269
        Me.LabelNormalEmite.Text = "0,00"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(271, 666)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 18)
        Me.Label14.TabIndex = 268
        Me.Label14.Text = "Venda Normal:"
        '
        'LabelTotalEmite
        '
        Me.LabelTotalEmite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTotalEmite.AutoSize = True
        Me.LabelTotalEmite.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTotalEmite.ForeColor = System.Drawing.Color.SeaGreen
        Me.LabelTotalEmite.Location = New System.Drawing.Point(672, 660)
        Me.LabelTotalEmite.Name = "LabelTotalEmite"
        Me.LabelTotalEmite.Size = New System.Drawing.Size(67, 32)
        Me.LabelTotalEmite.TabIndex = 271
        Me.LabelTotalEmite.Text = "0,00"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label16.Location = New System.Drawing.Point(552, 667)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(124, 18)
        Me.Label16.TabIndex = 270
        Me.Label16.Text = "Total de Vendas:"
        '
        'MetroComboBox1USUARIO
        '
        Me.MetroComboBox1USUARIO.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.MetroComboBox1USUARIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroComboBox1USUARIO.DataSource = Me.TABUSUARIOSBindingSource
        Me.MetroComboBox1USUARIO.DisplayMember = "Usuario"
        Me.MetroComboBox1USUARIO.FormattingEnabled = True
        Me.MetroComboBox1USUARIO.ItemHeight = 23
        Me.MetroComboBox1USUARIO.Location = New System.Drawing.Point(884, 134)
        Me.MetroComboBox1USUARIO.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MetroComboBox1USUARIO.Name = "MetroComboBox1USUARIO"
        Me.MetroComboBox1USUARIO.Size = New System.Drawing.Size(112, 29)
        Me.MetroComboBox1USUARIO.TabIndex = 273
        Me.MetroComboBox1USUARIO.ValueMember = "Usuario"
        '
        'TABUSUARIOSBindingSource
        '
        Me.TABUSUARIOSBindingSource.DataMember = "TAB_USUARIOS"
        Me.TABUSUARIOSBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_USUARIOSTableAdapter
        '
        Me.TAB_USUARIOSTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TipoVenda"
        Me.DataGridViewTextBoxColumn23.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn23.HeaderText = "Tipo"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 120
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "StatusVendaOrcPreVenda"
        Me.DataGridViewTextBoxColumn24.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn24.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 120
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "PedidoVenda"
        Me.DataGridViewTextBoxColumn56.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn56.HeaderText = "Pedido"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 70
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DataVenda"
        Me.DataGridViewTextBoxColumn58.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn58.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Width = 90
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "HoraVenda"
        Me.DataGridViewTextBoxColumn32.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn32.HeaderText = "Hora"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NomeCliVenda"
        Me.DataGridViewTextBoxColumn6.FillWeight = 370.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cliente"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 370
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SubTotalVenda"
        DataGridViewCellStyle15.Format = "c2"
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn33.HeaderText = "Sub Total"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DescontoVenda"
        DataGridViewCellStyle16.Format = "c2"
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn34.HeaderText = "Desconto"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "AcrescimoVenda"
        DataGridViewCellStyle17.Format = "c2"
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn35.HeaderText = "Acréscimo"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "TotalComDescVenda"
        DataGridViewCellStyle18.Format = "c2"
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn36.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "AVistaVenda"
        DataGridViewCellStyle19.Format = "c2"
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn37.HeaderText = "A Vista"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ValorPagoVenda"
        DataGridViewCellStyle20.Format = "c2"
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn57.HeaderText = "Pago"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "TrocoVenda"
        DataGridViewCellStyle21.Format = "c2"
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn59.HeaderText = "Troco"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "APrazoVenda"
        DataGridViewCellStyle22.Format = "c2"
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn60.HeaderText = "A Prazo"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VendedorVenda"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vendedor"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DescPercentualVenda"
        DataGridViewCellStyle23.Format = "c2"
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn47.HeaderText = "Desc%"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "CaixaVenda"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Caixa"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "UsuarioVenda"
        Me.DataGridViewTextBoxColumn52.HeaderText = "USUÁRIO"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "ParcelasVendas"
        Me.DataGridViewTextBoxColumn53.HeaderText = "PARC/"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "FormasPagVenda"
        Me.DataGridViewTextBoxColumn54.HeaderText = "FORMA PAG."
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'PercComissaoVenda
        '
        Me.PercComissaoVenda.DataPropertyName = "PercComissaoVenda"
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = "0,00"
        Me.PercComissaoVenda.DefaultCellStyle = DataGridViewCellStyle24
        Me.PercComissaoVenda.HeaderText = "%COMISSÃO"
        Me.PercComissaoVenda.Name = "PercComissaoVenda"
        Me.PercComissaoVenda.ReadOnly = True
        '
        'ValorComissaoVenda
        '
        Me.ValorComissaoVenda.DataPropertyName = "ValorComissaoVenda"
        DataGridViewCellStyle25.Format = "C2"
        DataGridViewCellStyle25.NullValue = "0,00"
        Me.ValorComissaoVenda.DefaultCellStyle = DataGridViewCellStyle25
        Me.ValorComissaoVenda.HeaderText = "R$COMISSÃO"
        Me.ValorComissaoVenda.Name = "ValorComissaoVenda"
        Me.ValorComissaoVenda.ReadOnly = True
        '
        'SerieNFeVenda
        '
        Me.SerieNFeVenda.DataPropertyName = "SerieNFeVenda"
        Me.SerieNFeVenda.HeaderText = "Série"
        Me.SerieNFeVenda.Name = "SerieNFeVenda"
        Me.SerieNFeVenda.ReadOnly = True
        '
        'NumNFeVenda
        '
        Me.NumNFeVenda.DataPropertyName = "NumNFeVenda"
        Me.NumNFeVenda.HeaderText = "Nº NFC-e"
        Me.NumNFeVenda.Name = "NumNFeVenda"
        Me.NumNFeVenda.ReadOnly = True
        '
        'TipoAmbNFeVenda
        '
        Me.TipoAmbNFeVenda.DataPropertyName = "TipoAmbNFeVenda"
        Me.TipoAmbNFeVenda.HeaderText = "Ambiente"
        Me.TipoAmbNFeVenda.Name = "TipoAmbNFeVenda"
        Me.TipoAmbNFeVenda.ReadOnly = True
        '
        'ModNFeVenda
        '
        Me.ModNFeVenda.DataPropertyName = "ModNFeVenda"
        Me.ModNFeVenda.HeaderText = "Modelo"
        Me.ModNFeVenda.Name = "ModNFeVenda"
        Me.ModNFeVenda.ReadOnly = True
        '
        'ID_ChaveNFeVenda
        '
        Me.ID_ChaveNFeVenda.DataPropertyName = "ID_ChaveNFeVenda"
        Me.ID_ChaveNFeVenda.HeaderText = "ID_Chave"
        Me.ID_ChaveNFeVenda.Name = "ID_ChaveNFeVenda"
        Me.ID_ChaveNFeVenda.ReadOnly = True
        '
        'nProtNFeVenda
        '
        Me.nProtNFeVenda.DataPropertyName = "nProtNFeVenda"
        Me.nProtNFeVenda.HeaderText = "nProtNFCe"
        Me.nProtNFeVenda.Name = "nProtNFeVenda"
        Me.nProtNFeVenda.ReadOnly = True
        '
        'SelecVenda
        '
        Me.SelecVenda.DataPropertyName = "SelecVenda"
        Me.SelecVenda.HeaderText = "SelecVenda"
        Me.SelecVenda.Name = "SelecVenda"
        Me.SelecVenda.ReadOnly = True
        '
        'TentativaCupomVenda
        '
        Me.TentativaCupomVenda.DataPropertyName = "TentativaCupomVenda"
        Me.TentativaCupomVenda.HeaderText = "TentativaCupomVenda"
        Me.TentativaCupomVenda.Name = "TentativaCupomVenda"
        Me.TentativaCupomVenda.ReadOnly = True
        '
        'CEPVenda
        '
        Me.CEPVenda.DataPropertyName = "CEPVenda"
        Me.CEPVenda.HeaderText = "CEPVenda"
        Me.CEPVenda.Name = "CEPVenda"
        Me.CEPVenda.ReadOnly = True
        '
        'XmlVenda
        '
        Me.XmlVenda.DataPropertyName = "XmlVenda"
        Me.XmlVenda.HeaderText = "XmlVenda"
        Me.XmlVenda.Name = "XmlVenda"
        Me.XmlVenda.ReadOnly = True
        '
        'VencimentosSegVenda
        '
        Me.VencimentosSegVenda.DataPropertyName = "VencimentosSegVenda"
        Me.VencimentosSegVenda.HeaderText = "VencimentosSegVenda"
        Me.VencimentosSegVenda.Name = "VencimentosSegVenda"
        Me.VencimentosSegVenda.ReadOnly = True
        '
        'cnpjvenda
        '
        Me.cnpjvenda.DataPropertyName = "cnpjvenda"
        Me.cnpjvenda.HeaderText = "CNPJ VENDA"
        Me.cnpjvenda.Name = "cnpjvenda"
        Me.cnpjvenda.ReadOnly = True
        '
        'Registros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1005, 721)
        Me.ControlBox = False
        Me.Controls.Add(Me.MetroComboBox1USUARIO)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.LabelTotalEmite)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LabelNormalEmite)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LabelFiscalEmite)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBoxStatusVenda)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ButtonDesmarcaTodas)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ButtonNFceAutomatico)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.LabelTotalVendaSemCupomNFCe)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelTotalVendaComCupomNFCe)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelTotalVenda)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.PanelEmpresa)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.LablPesquisar)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBoxPesquiza)
        Me.Controls.Add(Me.TAB_VENDA_PRODUTOSDataGridView)
        Me.Controls.Add(Me.TAB_VENDA_PAGAMENTOSDataGridView)
        Me.Controls.Add(Me.TAB_VENDADataGridView)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.DataVendaMaskedTextBox)
        Me.Controls.Add(Me.TentativaCupomVendaTextBox)
        Me.Controls.Add(Me.TipoVendaTextBox)
        Me.Controls.Add(ImpostosVendaLabel)
        Me.Controls.Add(TipoVendaLabel)
        Me.Controls.Add(NumNFeVendaLabel)
        Me.Controls.Add(DataVendaLabel)
        Me.Controls.Add(Me.PedidoVendaTextBox)
        Me.Controls.Add(ID_ChaveNFeVendaLabel)
        Me.Controls.Add(PedidoVendaProdutoLabel)
        Me.Controls.Add(Me.SelecVendaTextBox)
        Me.Controls.Add(Me.ID_ChaveNFeVendaTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PedidoVendaProdutoTextBox)
        Me.Controls.Add(Me.ImpostosVendaTextBox)
        Me.Controls.Add(Me.NumNFeVendaTextBox)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Registros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registros"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelEmpresa.ResumeLayout(False)
        Me.PanelEmpresa.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TAB_VENDADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABUSUARIOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
