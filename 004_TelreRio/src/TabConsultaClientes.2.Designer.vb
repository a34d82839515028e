Partial Class TabConsultaClientes
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ControleClienteLabel As System.Windows.Forms.Label
        Dim CodigoClienteLabel As System.Windows.Forms.Label
        Dim NomeClienteLabel As System.Windows.Forms.Label
        Dim EnderecoClienteLabel As System.Windows.Forms.Label
        Dim BairroClienteLabel As System.Windows.Forms.Label
        Dim CidadeClienteLabel As System.Windows.Forms.Label
        Dim EstadoClienteLabel As System.Windows.Forms.Label
        Dim CepClienteLabel As System.Windows.Forms.Label
        Dim TelefoneClienteLabel As System.Windows.Forms.Label
        Dim RefBanClienteLabel As System.Windows.Forms.Label
        Dim DataCadastroClienteLabel As System.Windows.Forms.Label
        Dim TipoClienteLabel As System.Windows.Forms.Label
        Dim VendedorClienteLabel As System.Windows.Forms.Label
        Dim ObsClienteLabel As System.Windows.Forms.Label
        Dim eMailClienteLabel As System.Windows.Forms.Label
        Dim NumCartaoClienteLabel As System.Windows.Forms.Label
        Dim ValidadeClienteLabel As System.Windows.Forms.Label
        Dim CGCClienteLabel As System.Windows.Forms.Label
        Dim LimiteCredClienteLabel As System.Windows.Forms.Label
        Dim ContatoClienteLabel As System.Windows.Forms.Label
        Dim InscricaoEstadClienteLabel As System.Windows.Forms.Label
        Dim AtividadeClienteLabel As System.Windows.Forms.Label
        Dim FaxClienteLabel As System.Windows.Forms.Label
        Dim FisicaClienteLabel As System.Windows.Forms.Label
        Dim JuridicaClienteLabel As System.Windows.Forms.Label
        Dim IdentidadeClienteLabel As System.Windows.Forms.Label
        Dim CpfClienteLabel As System.Windows.Forms.Label
        Dim NascimentoClienteLabel As System.Windows.Forms.Label
        Dim FiliacaoClienteLabel As System.Windows.Forms.Label
        Dim ProfissaoClienteLabel As System.Windows.Forms.Label
        Dim FantasiaApelidoClienteLabel As System.Windows.Forms.Label
        Dim UlTvendaClienteLabel As System.Windows.Forms.Label
        Dim InativoClienteLabel As System.Windows.Forms.Label
        Dim rdMensalClienteLabel As System.Windows.Forms.Label
        Dim EmpresaClienteLabel As System.Windows.Forms.Label
        Dim DataCobrancaClienteLabel As System.Windows.Forms.Label
        Dim ComplementoClienteLabel As System.Windows.Forms.Label
        Dim CodRegimeTribClienteLabel As System.Windows.Forms.Label
        Dim RegimeTributarioClienteLabel As System.Windows.Forms.Label
        Dim CelularClienteLabel As System.Windows.Forms.Label
        Dim CodMunicipioClienteLabel As System.Windows.Forms.Label
        Dim NumeroClienteLabel As System.Windows.Forms.Label
        Dim TipoPrecoClienteLabel As System.Windows.Forms.Label
        Dim CodPaisClienteLabel As System.Windows.Forms.Label
        Dim MatriculaConvenioClienteLabel As System.Windows.Forms.Label
        Dim TipoDocClienteLabel As System.Windows.Forms.Label
        Dim DataUltFaturaClienteLabel As System.Windows.Forms.Label
        Dim limiteClienteLabel As System.Windows.Forms.Label
        Dim SaldoLimiteLabel As System.Windows.Forms.Label
        Dim ReceberClienteLabel As System.Windows.Forms.Label
        Dim RecebidasClienteLabel As System.Windows.Forms.Label
        Dim VencidasClienteLabel As System.Windows.Forms.Label
        Dim UltimaVendaClienteLabel As System.Windows.Forms.Label
        Dim DiaPagamentoClienteLabel As System.Windows.Forms.Label
        Dim tipoPrazoClienteLabel As System.Windows.Forms.Label
        Dim CaixaClienteLabel As System.Windows.Forms.Label
        Dim UsuarioClienteLabel As System.Windows.Forms.Label
        Dim DividaClienteLabel As System.Windows.Forms.Label
        Dim jurosClienteLabel As System.Windows.Forms.Label
        Dim ApagarClienteLabel As System.Windows.Forms.Label
        Dim RecebimentoEmClienteLabel As System.Windows.Forms.Label
        Dim EmitirReciboClienteLabel As System.Windows.Forms.Label
        Dim BancoClienteLabel As System.Windows.Forms.Label
        Dim AgenciaClienteLabel As System.Windows.Forms.Label
        Dim ContaClienteLabel As System.Windows.Forms.Label
        Dim nChequeClienteLabel As System.Windows.Forms.Label
        Dim EmitenteClienteLabel As System.Windows.Forms.Label
        Dim DepositoClienteLabel As System.Windows.Forms.Label
        Dim Devolucao1ClienteLabel As System.Windows.Forms.Label
        Dim Devolucao2ClienteLabel As System.Windows.Forms.Label
        Dim RepresentacaoClienteLabel As System.Windows.Forms.Label
        Dim LiberadoClienteLabel As System.Windows.Forms.Label
        Dim BloqueadoPorAtrazoClienteLabel As System.Windows.Forms.Label
        Dim BloqueadoPorAnalizeDeCreditoClienteLabel As System.Windows.Forms.Label
        Dim BloqueadoPorCriterioDaGerenciaClienteLabel As System.Windows.Forms.Label
        Dim DiasPagMensalClienteLabel As System.Windows.Forms.Label
        Dim DiasPagVencimentoClienteLabel As System.Windows.Forms.Label
        Dim CaminhoDaImagemClienteLabel As System.Windows.Forms.Label
        Dim ConjugueSocioClienteLabel As System.Windows.Forms.Label
        Dim PedidoVendaClienteLabel As System.Windows.Forms.Label
        Dim ContratoFichaClienteLabel As System.Windows.Forms.Label
        Dim ValorVencidoClienteLabel As System.Windows.Forms.Label
        Dim MarcClienteLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ControleClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_CLIENTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.CodigoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.NomeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.BairroClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EstadoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CepClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TelefoneClienteTextBox = New System.Windows.Forms.TextBox()
        Me.RefBanClienteTextBox = New System.Windows.Forms.TextBox()
        Me.DataCadastroClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TipoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.VendedorClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ObsClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EMailClienteTextBox = New System.Windows.Forms.TextBox()
        Me.NumCartaoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ValidadeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CGCClienteTextBox = New System.Windows.Forms.TextBox()
        Me.LimiteCredClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ContatoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.InscricaoEstadClienteTextBox = New System.Windows.Forms.TextBox()
        Me.AtividadeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.FaxClienteTextBox = New System.Windows.Forms.TextBox()
        Me.FisicaClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.JuridicaClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.IdentidadeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CpfClienteTextBox = New System.Windows.Forms.TextBox()
        Me.NascimentoClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FiliacaoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ProfissaoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.FantasiaApelidoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.UlTvendaClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.InativoClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.RdMensalClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EmpresaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.DataCobrancaClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ComplementoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CodRegimeTribClienteTextBox = New System.Windows.Forms.TextBox()
        Me.RegimeTributarioClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CelularClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunicipioClienteTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TipoPrecoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CodPaisClienteTextBox = New System.Windows.Forms.TextBox()
        Me.MatriculaConvenioClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TipoDocClienteTextBox = New System.Windows.Forms.TextBox()
        Me.DataUltFaturaClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LimiteClienteTextBox = New System.Windows.Forms.TextBox()
        Me.SaldoLimiteTextBox = New System.Windows.Forms.TextBox()
        Me.ReceberClienteTextBox = New System.Windows.Forms.TextBox()
        Me.RecebidasClienteTextBox = New System.Windows.Forms.TextBox()
        Me.VencidasClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.UltimaVendaClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DiaPagamentoClienteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TipoPrazoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CaixaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.UsuarioClienteTextBox = New System.Windows.Forms.TextBox()
        Me.DividaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.JurosClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ApagarClienteTextBox = New System.Windows.Forms.TextBox()
        Me.RecebimentoEmClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EmitirReciboClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.BancoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.AgenciaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ContaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.NChequeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EmitenteClienteTextBox = New System.Windows.Forms.TextBox()
        Me.DepositoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.Devolucao1ClienteTextBox = New System.Windows.Forms.TextBox()
        Me.Devolucao2ClienteTextBox = New System.Windows.Forms.TextBox()
        Me.RepresentacaoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.LiberadoClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.BloqueadoPorAtrazoClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.DiasPagMensalClienteTextBox = New System.Windows.Forms.TextBox()
        Me.DiasPagVencimentoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CaminhoDaImagemClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ConjugueSocioClienteTextBox = New System.Windows.Forms.TextBox()
        Me.PedidoVendaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ContratoFichaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ValorVencidoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.MarcClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_CLIENTETableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_CLIENTETableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_CLIENTEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        ControleClienteLabel = New System.Windows.Forms.Label()
        CodigoClienteLabel = New System.Windows.Forms.Label()
        NomeClienteLabel = New System.Windows.Forms.Label()
        EnderecoClienteLabel = New System.Windows.Forms.Label()
        BairroClienteLabel = New System.Windows.Forms.Label()
        CidadeClienteLabel = New System.Windows.Forms.Label()
        EstadoClienteLabel = New System.Windows.Forms.Label()
        CepClienteLabel = New System.Windows.Forms.Label()
        TelefoneClienteLabel = New System.Windows.Forms.Label()
        RefBanClienteLabel = New System.Windows.Forms.Label()
        DataCadastroClienteLabel = New System.Windows.Forms.Label()
        TipoClienteLabel = New System.Windows.Forms.Label()
        VendedorClienteLabel = New System.Windows.Forms.Label()
        ObsClienteLabel = New System.Windows.Forms.Label()
        eMailClienteLabel = New System.Windows.Forms.Label()
        NumCartaoClienteLabel = New System.Windows.Forms.Label()
        ValidadeClienteLabel = New System.Windows.Forms.Label()
        CGCClienteLabel = New System.Windows.Forms.Label()
        LimiteCredClienteLabel = New System.Windows.Forms.Label()
        ContatoClienteLabel = New System.Windows.Forms.Label()
        InscricaoEstadClienteLabel = New System.Windows.Forms.Label()
        AtividadeClienteLabel = New System.Windows.Forms.Label()
        FaxClienteLabel = New System.Windows.Forms.Label()
        FisicaClienteLabel = New System.Windows.Forms.Label()
        JuridicaClienteLabel = New System.Windows.Forms.Label()
        IdentidadeClienteLabel = New System.Windows.Forms.Label()
        CpfClienteLabel = New System.Windows.Forms.Label()
        NascimentoClienteLabel = New System.Windows.Forms.Label()
        FiliacaoClienteLabel = New System.Windows.Forms.Label()
        ProfissaoClienteLabel = New System.Windows.Forms.Label()
        FantasiaApelidoClienteLabel = New System.Windows.Forms.Label()
        UlTvendaClienteLabel = New System.Windows.Forms.Label()
        InativoClienteLabel = New System.Windows.Forms.Label()
        rdMensalClienteLabel = New System.Windows.Forms.Label()
        EmpresaClienteLabel = New System.Windows.Forms.Label()
        DataCobrancaClienteLabel = New System.Windows.Forms.Label()
        ComplementoClienteLabel = New System.Windows.Forms.Label()
        CodRegimeTribClienteLabel = New System.Windows.Forms.Label()
        RegimeTributarioClienteLabel = New System.Windows.Forms.Label()
        CelularClienteLabel = New System.Windows.Forms.Label()
        CodMunicipioClienteLabel = New System.Windows.Forms.Label()
        NumeroClienteLabel = New System.Windows.Forms.Label()
        TipoPrecoClienteLabel = New System.Windows.Forms.Label()
        CodPaisClienteLabel = New System.Windows.Forms.Label()
        MatriculaConvenioClienteLabel = New System.Windows.Forms.Label()
        TipoDocClienteLabel = New System.Windows.Forms.Label()
        DataUltFaturaClienteLabel = New System.Windows.Forms.Label()
        limiteClienteLabel = New System.Windows.Forms.Label()
        SaldoLimiteLabel = New System.Windows.Forms.Label()
        ReceberClienteLabel = New System.Windows.Forms.Label()
        RecebidasClienteLabel = New System.Windows.Forms.Label()
        VencidasClienteLabel = New System.Windows.Forms.Label()
        UltimaVendaClienteLabel = New System.Windows.Forms.Label()
        DiaPagamentoClienteLabel = New System.Windows.Forms.Label()
        tipoPrazoClienteLabel = New System.Windows.Forms.Label()
        CaixaClienteLabel = New System.Windows.Forms.Label()
        UsuarioClienteLabel = New System.Windows.Forms.Label()
        DividaClienteLabel = New System.Windows.Forms.Label()
        jurosClienteLabel = New System.Windows.Forms.Label()
        ApagarClienteLabel = New System.Windows.Forms.Label()
        RecebimentoEmClienteLabel = New System.Windows.Forms.Label()
        EmitirReciboClienteLabel = New System.Windows.Forms.Label()
        BancoClienteLabel = New System.Windows.Forms.Label()
        AgenciaClienteLabel = New System.Windows.Forms.Label()
        ContaClienteLabel = New System.Windows.Forms.Label()
        nChequeClienteLabel = New System.Windows.Forms.Label()
        EmitenteClienteLabel = New System.Windows.Forms.Label()
        DepositoClienteLabel = New System.Windows.Forms.Label()
        Devolucao1ClienteLabel = New System.Windows.Forms.Label()
        Devolucao2ClienteLabel = New System.Windows.Forms.Label()
        RepresentacaoClienteLabel = New System.Windows.Forms.Label()
        LiberadoClienteLabel = New System.Windows.Forms.Label()
        BloqueadoPorAtrazoClienteLabel = New System.Windows.Forms.Label()
        BloqueadoPorAnalizeDeCreditoClienteLabel = New System.Windows.Forms.Label()
        BloqueadoPorCriterioDaGerenciaClienteLabel = New System.Windows.Forms.Label()
        DiasPagMensalClienteLabel = New System.Windows.Forms.Label()
        DiasPagVencimentoClienteLabel = New System.Windows.Forms.Label()
        CaminhoDaImagemClienteLabel = New System.Windows.Forms.Label()
        ConjugueSocioClienteLabel = New System.Windows.Forms.Label()
        PedidoVendaClienteLabel = New System.Windows.Forms.Label()
        ContratoFichaClienteLabel = New System.Windows.Forms.Label()
        ValorVencidoClienteLabel = New System.Windows.Forms.Label()
        MarcClienteLabel = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_CLIENTEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControleClienteLabel
        '
        ControleClienteLabel.AutoSize = True
        ControleClienteLabel.Location = New System.Drawing.Point(53, 34)
        ControleClienteLabel.Name = "ControleClienteLabel"
        ControleClienteLabel.Size = New System.Drawing.Size(100, 15)
        ControleClienteLabel.TabIndex = 0
        ControleClienteLabel.Text = "Controle Cliente:"
        '
        'CodigoClienteLabel
        '
        CodigoClienteLabel.AutoSize = True
        CodigoClienteLabel.Location = New System.Drawing.Point(53, 64)
        CodigoClienteLabel.Name = "CodigoClienteLabel"
        CodigoClienteLabel.Size = New System.Drawing.Size(90, 15)
        CodigoClienteLabel.TabIndex = 2
        CodigoClienteLabel.Text = "Codigo Cliente:"
        '
        'NomeClienteLabel
        '
        NomeClienteLabel.AutoSize = True
        NomeClienteLabel.Location = New System.Drawing.Point(53, 94)
        NomeClienteLabel.Name = "NomeClienteLabel"
        NomeClienteLabel.Size = New System.Drawing.Size(86, 15)
        NomeClienteLabel.TabIndex = 4
        NomeClienteLabel.Text = "Nome Cliente:"
        '
        'EnderecoClienteLabel
        '
        EnderecoClienteLabel.AutoSize = True
        EnderecoClienteLabel.Location = New System.Drawing.Point(53, 124)
        EnderecoClienteLabel.Name = "EnderecoClienteLabel"
        EnderecoClienteLabel.Size = New System.Drawing.Size(104, 15)
        EnderecoClienteLabel.TabIndex = 6
        EnderecoClienteLabel.Text = "Endereco Cliente:"
        '
        'BairroClienteLabel
        '
        BairroClienteLabel.AutoSize = True
        BairroClienteLabel.Location = New System.Drawing.Point(53, 154)
        BairroClienteLabel.Name = "BairroClienteLabel"
        BairroClienteLabel.Size = New System.Drawing.Size(86, 15)
        BairroClienteLabel.TabIndex = 8
        BairroClienteLabel.Text = "Bairro Cliente:"
        '
        'CidadeClienteLabel
        '
        CidadeClienteLabel.AutoSize = True
        CidadeClienteLabel.Location = New System.Drawing.Point(53, 184)
        CidadeClienteLabel.Name = "CidadeClienteLabel"
        CidadeClienteLabel.Size = New System.Drawing.Size(89, 15)
        CidadeClienteLabel.TabIndex = 10
        CidadeClienteLabel.Text = "Cidade Cliente:"
        '
        'EstadoClienteLabel
        '
        EstadoClienteLabel.AutoSize = True
        EstadoClienteLabel.Location = New System.Drawing.Point(53, 214)
        EstadoClienteLabel.Name = "EstadoClienteLabel"
        EstadoClienteLabel.Size = New System.Drawing.Size(88, 15)
        EstadoClienteLabel.TabIndex = 12
        EstadoClienteLabel.Text = "Estado Cliente:"
        '
        'CepClienteLabel
        '
        CepClienteLabel.AutoSize = True
        CepClienteLabel.Location = New System.Drawing.Point(53, 244)
        CepClienteLabel.Name = "CepClienteLabel"
        CepClienteLabel.Size = New System.Drawing.Size(73, 15)
        CepClienteLabel.TabIndex = 14
        CepClienteLabel.Text = "Cep Cliente:"
        '
        'TelefoneClienteLabel
        '
        TelefoneClienteLabel.AutoSize = True
        TelefoneClienteLabel.Location = New System.Drawing.Point(53, 274)
        TelefoneClienteLabel.Name = "TelefoneClienteLabel"
        TelefoneClienteLabel.Size = New System.Drawing.Size(101, 15)
        TelefoneClienteLabel.TabIndex = 16
        TelefoneClienteLabel.Text = "Telefone Cliente:"
        '
        'RefBanClienteLabel
        '
        RefBanClienteLabel.AutoSize = True
        RefBanClienteLabel.Location = New System.Drawing.Point(53, 304)
        RefBanClienteLabel.Name = "RefBanClienteLabel"
        RefBanClienteLabel.Size = New System.Drawing.Size(96, 15)
        RefBanClienteLabel.TabIndex = 18
        RefBanClienteLabel.Text = "Ref Ban Cliente:"
        '
        'DataCadastroClienteLabel
        '
        DataCadastroClienteLabel.AutoSize = True
        DataCadastroClienteLabel.Location = New System.Drawing.Point(53, 335)
        DataCadastroClienteLabel.Name = "DataCadastroClienteLabel"
        DataCadastroClienteLabel.Size = New System.Drawing.Size(129, 15)
        DataCadastroClienteLabel.TabIndex = 20
        DataCadastroClienteLabel.Text = "Data Cadastro Cliente:"
        '
        'TipoClienteLabel
        '
        TipoClienteLabel.AutoSize = True
        TipoClienteLabel.Location = New System.Drawing.Point(53, 364)
        TipoClienteLabel.Name = "TipoClienteLabel"
        TipoClienteLabel.Size = New System.Drawing.Size(76, 15)
        TipoClienteLabel.TabIndex = 22
        TipoClienteLabel.Text = "Tipo Cliente:"
        '
        'VendedorClienteLabel
        '
        VendedorClienteLabel.AutoSize = True
        VendedorClienteLabel.Location = New System.Drawing.Point(53, 394)
        VendedorClienteLabel.Name = "VendedorClienteLabel"
        VendedorClienteLabel.Size = New System.Drawing.Size(106, 15)
        VendedorClienteLabel.TabIndex = 24
        VendedorClienteLabel.Text = "Vendedor Cliente:"
        '
        'ObsClienteLabel
        '
        ObsClienteLabel.AutoSize = True
        ObsClienteLabel.Location = New System.Drawing.Point(53, 424)
        ObsClienteLabel.Name = "ObsClienteLabel"
        ObsClienteLabel.Size = New System.Drawing.Size(73, 15)
        ObsClienteLabel.TabIndex = 26
        ObsClienteLabel.Text = "Obs Cliente:"
        '
        'EMailClienteLabel
        '
        eMailClienteLabel.AutoSize = True
        eMailClienteLabel.Location = New System.Drawing.Point(53, 454)
        eMailClienteLabel.Name = "EMailClienteLabel"
        eMailClienteLabel.Size = New System.Drawing.Size(85, 15)
        eMailClienteLabel.TabIndex = 28
        eMailClienteLabel.Text = "e Mail Cliente:"
        '
        'NumCartaoClienteLabel
        '
        NumCartaoClienteLabel.AutoSize = True
        NumCartaoClienteLabel.Location = New System.Drawing.Point(53, 484)
        NumCartaoClienteLabel.Name = "NumCartaoClienteLabel"
        NumCartaoClienteLabel.Size = New System.Drawing.Size(118, 15)
        NumCartaoClienteLabel.TabIndex = 30
        NumCartaoClienteLabel.Text = "Num Cartao Cliente:"
        '
        'ValidadeClienteLabel
        '
        ValidadeClienteLabel.AutoSize = True
        ValidadeClienteLabel.Location = New System.Drawing.Point(53, 514)
        ValidadeClienteLabel.Name = "ValidadeClienteLabel"
        ValidadeClienteLabel.Size = New System.Drawing.Size(98, 15)
        ValidadeClienteLabel.TabIndex = 32
        ValidadeClienteLabel.Text = "Validade Cliente:"
        '
        'CGCClienteLabel
        '
        CGCClienteLabel.AutoSize = True
        CGCClienteLabel.Location = New System.Drawing.Point(53, 544)
        CGCClienteLabel.Name = "CGCClienteLabel"
        CGCClienteLabel.Size = New System.Drawing.Size(72, 15)
        CGCClienteLabel.TabIndex = 34
        CGCClienteLabel.Text = "CGCCliente:"
        '
        'LimiteCredClienteLabel
        '
        LimiteCredClienteLabel.AutoSize = True
        LimiteCredClienteLabel.Location = New System.Drawing.Point(53, 574)
        LimiteCredClienteLabel.Name = "LimiteCredClienteLabel"
        LimiteCredClienteLabel.Size = New System.Drawing.Size(116, 15)
        LimiteCredClienteLabel.TabIndex = 36
        LimiteCredClienteLabel.Text = "Limite Cred Cliente:"
        '
        'ContatoClienteLabel
        '
        ContatoClienteLabel.AutoSize = True
        ContatoClienteLabel.Location = New System.Drawing.Point(53, 604)
        ContatoClienteLabel.Name = "ContatoClienteLabel"
        ContatoClienteLabel.Size = New System.Drawing.Size(96, 15)
        ContatoClienteLabel.TabIndex = 38
        ContatoClienteLabel.Text = "Contato Cliente:"
        '
        'InscricaoEstadClienteLabel
        '
        InscricaoEstadClienteLabel.AutoSize = True
        InscricaoEstadClienteLabel.Location = New System.Drawing.Point(53, 634)
        InscricaoEstadClienteLabel.Name = "InscricaoEstadClienteLabel"
        InscricaoEstadClienteLabel.Size = New System.Drawing.Size(133, 15)
        InscricaoEstadClienteLabel.TabIndex = 40
        InscricaoEstadClienteLabel.Text = "Inscricao Estad Cliente:"
        '
        'AtividadeClienteLabel
        '
        AtividadeClienteLabel.AutoSize = True
        AtividadeClienteLabel.Location = New System.Drawing.Point(53, 664)
        AtividadeClienteLabel.Name = "AtividadeClienteLabel"
        AtividadeClienteLabel.Size = New System.Drawing.Size(105, 15)
        AtividadeClienteLabel.TabIndex = 42
        AtividadeClienteLabel.Text = "Atividade Cliente:"
        '
        'FaxClienteLabel
        '
        FaxClienteLabel.AutoSize = True
        FaxClienteLabel.Location = New System.Drawing.Point(53, 694)
        FaxClienteLabel.Name = "FaxClienteLabel"
        FaxClienteLabel.Size = New System.Drawing.Size(71, 15)
        FaxClienteLabel.TabIndex = 44
        FaxClienteLabel.Text = "Fax Cliente:"
        '
        'FisicaClienteLabel
        '
        FisicaClienteLabel.AutoSize = True
        FisicaClienteLabel.Location = New System.Drawing.Point(53, 726)
        FisicaClienteLabel.Name = "FisicaClienteLabel"
        FisicaClienteLabel.Size = New System.Drawing.Size(81, 15)
        FisicaClienteLabel.TabIndex = 46
        FisicaClienteLabel.Text = "Fisica Cliente:"
        '
        'JuridicaClienteLabel
        '
        JuridicaClienteLabel.AutoSize = True
        JuridicaClienteLabel.Location = New System.Drawing.Point(53, 760)
        JuridicaClienteLabel.Name = "JuridicaClienteLabel"
        JuridicaClienteLabel.Size = New System.Drawing.Size(94, 15)
        JuridicaClienteLabel.TabIndex = 48
        JuridicaClienteLabel.Text = "Juridica Cliente:"
        '
        'IdentidadeClienteLabel
        '
        IdentidadeClienteLabel.AutoSize = True
        IdentidadeClienteLabel.Location = New System.Drawing.Point(53, 793)
        IdentidadeClienteLabel.Name = "IdentidadeClienteLabel"
        IdentidadeClienteLabel.Size = New System.Drawing.Size(112, 15)
        IdentidadeClienteLabel.TabIndex = 50
        IdentidadeClienteLabel.Text = "Identidade Cliente:"
        '
        'CpfClienteLabel
        '
        CpfClienteLabel.AutoSize = True
        CpfClienteLabel.Location = New System.Drawing.Point(53, 823)
        CpfClienteLabel.Name = "CpfClienteLabel"
        CpfClienteLabel.Size = New System.Drawing.Size(71, 15)
        CpfClienteLabel.TabIndex = 52
        CpfClienteLabel.Text = "Cpf Cliente:"
        '
        'NascimentoClienteLabel
        '
        NascimentoClienteLabel.AutoSize = True
        NascimentoClienteLabel.Location = New System.Drawing.Point(53, 854)
        NascimentoClienteLabel.Name = "NascimentoClienteLabel"
        NascimentoClienteLabel.Size = New System.Drawing.Size(118, 15)
        NascimentoClienteLabel.TabIndex = 54
        NascimentoClienteLabel.Text = "Nascimento Cliente:"
        '
        'FiliacaoClienteLabel
        '
        FiliacaoClienteLabel.AutoSize = True
        FiliacaoClienteLabel.Location = New System.Drawing.Point(53, 883)
        FiliacaoClienteLabel.Name = "FiliacaoClienteLabel"
        FiliacaoClienteLabel.Size = New System.Drawing.Size(92, 15)
        FiliacaoClienteLabel.TabIndex = 56
        FiliacaoClienteLabel.Text = "Filiacao Cliente:"
        '
        'ProfissaoClienteLabel
        '
        ProfissaoClienteLabel.AutoSize = True
        ProfissaoClienteLabel.Location = New System.Drawing.Point(53, 913)
        ProfissaoClienteLabel.Name = "ProfissaoClienteLabel"
        ProfissaoClienteLabel.Size = New System.Drawing.Size(102, 15)
        ProfissaoClienteLabel.TabIndex = 58
        ProfissaoClienteLabel.Text = "Profissao Cliente:"
        '
        'FantasiaApelidoClienteLabel
        '
        FantasiaApelidoClienteLabel.AutoSize = True
        FantasiaApelidoClienteLabel.Location = New System.Drawing.Point(53, 943)
        FantasiaApelidoClienteLabel.Name = "FantasiaApelidoClienteLabel"
        FantasiaApelidoClienteLabel.Size = New System.Drawing.Size(141, 15)
        FantasiaApelidoClienteLabel.TabIndex = 60
        FantasiaApelidoClienteLabel.Text = "Fantasia Apelido Cliente:"
        '
        'UlTvendaClienteLabel
        '
        UlTvendaClienteLabel.AutoSize = True
        UlTvendaClienteLabel.Location = New System.Drawing.Point(53, 974)
        UlTvendaClienteLabel.Name = "UlTvendaClienteLabel"
        UlTvendaClienteLabel.Size = New System.Drawing.Size(108, 15)
        UlTvendaClienteLabel.TabIndex = 62
        UlTvendaClienteLabel.Text = "Ul Tvenda Cliente:"
        '
        'InativoClienteLabel
        '
        InativoClienteLabel.AutoSize = True
        InativoClienteLabel.Location = New System.Drawing.Point(53, 1005)
        InativoClienteLabel.Name = "InativoClienteLabel"
        InativoClienteLabel.Size = New System.Drawing.Size(91, 15)
        InativoClienteLabel.TabIndex = 64
        InativoClienteLabel.Text = "Inativo Cliente:"
        '
        'RdMensalClienteLabel
        '
        rdMensalClienteLabel.AutoSize = True
        rdMensalClienteLabel.Location = New System.Drawing.Point(53, 1037)
        rdMensalClienteLabel.Name = "RdMensalClienteLabel"
        rdMensalClienteLabel.Size = New System.Drawing.Size(109, 15)
        rdMensalClienteLabel.TabIndex = 66
        rdMensalClienteLabel.Text = "Rd Mensal Cliente:"
        '
        'EmpresaClienteLabel
        '
        EmpresaClienteLabel.AutoSize = True
        EmpresaClienteLabel.Location = New System.Drawing.Point(53, 1067)
        EmpresaClienteLabel.Name = "EmpresaClienteLabel"
        EmpresaClienteLabel.Size = New System.Drawing.Size(99, 15)
        EmpresaClienteLabel.TabIndex = 68
        EmpresaClienteLabel.Text = "Empresa Cliente:"
        '
        'DataCobrancaClienteLabel
        '
        DataCobrancaClienteLabel.AutoSize = True
        DataCobrancaClienteLabel.Location = New System.Drawing.Point(53, 1099)
        DataCobrancaClienteLabel.Name = "DataCobrancaClienteLabel"
        DataCobrancaClienteLabel.Size = New System.Drawing.Size(132, 15)
        DataCobrancaClienteLabel.TabIndex = 70
        DataCobrancaClienteLabel.Text = "Data Cobranca Cliente:"
        '
        'ComplementoClienteLabel
        '
        ComplementoClienteLabel.AutoSize = True
        ComplementoClienteLabel.Location = New System.Drawing.Point(53, 1127)
        ComplementoClienteLabel.Name = "ComplementoClienteLabel"
        ComplementoClienteLabel.Size = New System.Drawing.Size(131, 15)
        ComplementoClienteLabel.TabIndex = 72
        ComplementoClienteLabel.Text = "Complemento Cliente:"
        '
        'CodRegimeTribClienteLabel
        '
        CodRegimeTribClienteLabel.AutoSize = True
        CodRegimeTribClienteLabel.Location = New System.Drawing.Point(53, 1157)
        CodRegimeTribClienteLabel.Name = "CodRegimeTribClienteLabel"
        CodRegimeTribClienteLabel.Size = New System.Drawing.Size(143, 15)
        CodRegimeTribClienteLabel.TabIndex = 74
        CodRegimeTribClienteLabel.Text = "Cod Regime Trib Cliente:"
        '
        'RegimeTributarioClienteLabel
        '
        RegimeTributarioClienteLabel.AutoSize = True
        RegimeTributarioClienteLabel.Location = New System.Drawing.Point(53, 1187)
        RegimeTributarioClienteLabel.Name = "RegimeTributarioClienteLabel"
        RegimeTributarioClienteLabel.Size = New System.Drawing.Size(152, 15)
        RegimeTributarioClienteLabel.TabIndex = 76
        RegimeTributarioClienteLabel.Text = "Regime Tributario Cliente:"
        '
        'CelularClienteLabel
        '
        CelularClienteLabel.AutoSize = True
        CelularClienteLabel.Location = New System.Drawing.Point(53, 1217)
        CelularClienteLabel.Name = "CelularClienteLabel"
        CelularClienteLabel.Size = New System.Drawing.Size(90, 15)
        CelularClienteLabel.TabIndex = 78
        CelularClienteLabel.Text = "Celular Cliente:"
        '
        'CodMunicipioClienteLabel
        '
        CodMunicipioClienteLabel.AutoSize = True
        CodMunicipioClienteLabel.Location = New System.Drawing.Point(53, 1247)
        CodMunicipioClienteLabel.Name = "CodMunicipioClienteLabel"
        CodMunicipioClienteLabel.Size = New System.Drawing.Size(130, 15)
        CodMunicipioClienteLabel.TabIndex = 80
        CodMunicipioClienteLabel.Text = "Cod Municipio Cliente:"
        '
        'NumeroClienteLabel
        '
        NumeroClienteLabel.AutoSize = True
        NumeroClienteLabel.Location = New System.Drawing.Point(53, 1277)
        NumeroClienteLabel.Name = "NumeroClienteLabel"
        NumeroClienteLabel.Size = New System.Drawing.Size(98, 15)
        NumeroClienteLabel.TabIndex = 82
        NumeroClienteLabel.Text = "Numero Cliente:"
        '
        'TipoPrecoClienteLabel
        '
        TipoPrecoClienteLabel.AutoSize = True
        TipoPrecoClienteLabel.Location = New System.Drawing.Point(53, 1307)
        TipoPrecoClienteLabel.Name = "TipoPrecoClienteLabel"
        TipoPrecoClienteLabel.Size = New System.Drawing.Size(111, 15)
        TipoPrecoClienteLabel.TabIndex = 84
        TipoPrecoClienteLabel.Text = "Tipo Preco Cliente:"
        '
        'CodPaisClienteLabel
        '
        CodPaisClienteLabel.AutoSize = True
        CodPaisClienteLabel.Location = New System.Drawing.Point(53, 1337)
        CodPaisClienteLabel.Name = "CodPaisClienteLabel"
        CodPaisClienteLabel.Size = New System.Drawing.Size(97, 15)
        CodPaisClienteLabel.TabIndex = 86
        CodPaisClienteLabel.Text = "Cod Pais Cliente:"
        '
        'MatriculaConvenioClienteLabel
        '
        MatriculaConvenioClienteLabel.AutoSize = True
        MatriculaConvenioClienteLabel.Location = New System.Drawing.Point(53, 1367)
        MatriculaConvenioClienteLabel.Name = "MatriculaConvenioClienteLabel"
        MatriculaConvenioClienteLabel.Size = New System.Drawing.Size(159, 15)
        MatriculaConvenioClienteLabel.TabIndex = 88
        MatriculaConvenioClienteLabel.Text = "Matricula Convenio Cliente:"
        '
        'TipoDocClienteLabel
        '
        TipoDocClienteLabel.AutoSize = True
        TipoDocClienteLabel.Location = New System.Drawing.Point(53, 1397)
        TipoDocClienteLabel.Name = "TipoDocClienteLabel"
        TipoDocClienteLabel.Size = New System.Drawing.Size(101, 15)
        TipoDocClienteLabel.TabIndex = 90
        TipoDocClienteLabel.Text = "Tipo Doc Cliente:"
        '
        'DataUltFaturaClienteLabel
        '
        DataUltFaturaClienteLabel.AutoSize = True
        DataUltFaturaClienteLabel.Location = New System.Drawing.Point(53, 1429)
        DataUltFaturaClienteLabel.Name = "DataUltFaturaClienteLabel"
        DataUltFaturaClienteLabel.Size = New System.Drawing.Size(136, 15)
        DataUltFaturaClienteLabel.TabIndex = 92
        DataUltFaturaClienteLabel.Text = "Data Ult Fatura Cliente:"
        '
        'LimiteClienteLabel
        '
        limiteClienteLabel.AutoSize = True
        limiteClienteLabel.Location = New System.Drawing.Point(53, 1457)
        limiteClienteLabel.Name = "LimiteClienteLabel"
        limiteClienteLabel.Size = New System.Drawing.Size(87, 15)
        limiteClienteLabel.TabIndex = 94
        limiteClienteLabel.Text = "Limite Cliente:"
        '
        'SaldoLimiteLabel
        '
        SaldoLimiteLabel.AutoSize = True
        SaldoLimiteLabel.Location = New System.Drawing.Point(53, 1487)
        SaldoLimiteLabel.Name = "SaldoLimiteLabel"
        SaldoLimiteLabel.Size = New System.Drawing.Size(78, 15)
        SaldoLimiteLabel.TabIndex = 96
        SaldoLimiteLabel.Text = "Saldo Limite:"
        '
        'ReceberClienteLabel
        '
        ReceberClienteLabel.AutoSize = True
        ReceberClienteLabel.Location = New System.Drawing.Point(53, 1517)
        ReceberClienteLabel.Name = "ReceberClienteLabel"
        ReceberClienteLabel.Size = New System.Drawing.Size(99, 15)
        ReceberClienteLabel.TabIndex = 98
        ReceberClienteLabel.Text = "Receber Cliente:"
        '
        'RecebidasClienteLabel
        '
        RecebidasClienteLabel.AutoSize = True
        RecebidasClienteLabel.Location = New System.Drawing.Point(53, 1547)
        RecebidasClienteLabel.Name = "RecebidasClienteLabel"
        RecebidasClienteLabel.Size = New System.Drawing.Size(108, 15)
        RecebidasClienteLabel.TabIndex = 100
        RecebidasClienteLabel.Text = "Recebidas Cliente:"
        '
        'VencidasClienteLabel
        '
        VencidasClienteLabel.AutoSize = True
        VencidasClienteLabel.Location = New System.Drawing.Point(53, 1579)
        VencidasClienteLabel.Name = "VencidasClienteLabel"
        VencidasClienteLabel.Size = New System.Drawing.Size(100, 15)
        VencidasClienteLabel.TabIndex = 102
        VencidasClienteLabel.Text = "Vencidas Cliente:"
        '
        'UltimaVendaClienteLabel
        '
        UltimaVendaClienteLabel.AutoSize = True
        UltimaVendaClienteLabel.Location = New System.Drawing.Point(53, 1609)
        UltimaVendaClienteLabel.Name = "UltimaVendaClienteLabel"
        UltimaVendaClienteLabel.Size = New System.Drawing.Size(126, 15)
        UltimaVendaClienteLabel.TabIndex = 104
        UltimaVendaClienteLabel.Text = "Ultima Venda Cliente:"
        '
        'DiaPagamentoClienteLabel
        '
        DiaPagamentoClienteLabel.AutoSize = True
        DiaPagamentoClienteLabel.Location = New System.Drawing.Point(53, 1639)
        DiaPagamentoClienteLabel.Name = "DiaPagamentoClienteLabel"
        DiaPagamentoClienteLabel.Size = New System.Drawing.Size(136, 15)
        DiaPagamentoClienteLabel.TabIndex = 106
        DiaPagamentoClienteLabel.Text = "Dia Pagamento Cliente:"
        '
        'TipoPrazoClienteLabel
        '
        tipoPrazoClienteLabel.AutoSize = True
        tipoPrazoClienteLabel.Location = New System.Drawing.Point(53, 1667)
        tipoPrazoClienteLabel.Name = "TipoPrazoClienteLabel"
        tipoPrazoClienteLabel.Size = New System.Drawing.Size(110, 15)
        tipoPrazoClienteLabel.TabIndex = 108
        tipoPrazoClienteLabel.Text = "Tipo Prazo Cliente:"
        '
        'CaixaClienteLabel
        '
        CaixaClienteLabel.AutoSize = True
        CaixaClienteLabel.Location = New System.Drawing.Point(53, 1697)
        CaixaClienteLabel.Name = "CaixaClienteLabel"
        CaixaClienteLabel.Size = New System.Drawing.Size(81, 15)
        CaixaClienteLabel.TabIndex = 110
        CaixaClienteLabel.Text = "Caixa Cliente:"
        '
        'UsuarioClienteLabel
        '
        UsuarioClienteLabel.AutoSize = True
        UsuarioClienteLabel.Location = New System.Drawing.Point(53, 1727)
        UsuarioClienteLabel.Name = "UsuarioClienteLabel"
        UsuarioClienteLabel.Size = New System.Drawing.Size(94, 15)
        UsuarioClienteLabel.TabIndex = 112
        UsuarioClienteLabel.Text = "Usuario Cliente:"
        '
        'DividaClienteLabel
        '
        DividaClienteLabel.AutoSize = True
        DividaClienteLabel.Location = New System.Drawing.Point(53, 1757)
        DividaClienteLabel.Name = "DividaClienteLabel"
        DividaClienteLabel.Size = New System.Drawing.Size(87, 15)
        DividaClienteLabel.TabIndex = 114
        DividaClienteLabel.Text = "Divida Cliente:"
        '
        'JurosClienteLabel
        '
        jurosClienteLabel.AutoSize = True
        jurosClienteLabel.Location = New System.Drawing.Point(53, 1787)
        jurosClienteLabel.Name = "JurosClienteLabel"
        jurosClienteLabel.Size = New System.Drawing.Size(81, 15)
        jurosClienteLabel.TabIndex = 116
        jurosClienteLabel.Text = "Juros Cliente:"
        '
        'ApagarClienteLabel
        '
        ApagarClienteLabel.AutoSize = True
        ApagarClienteLabel.Location = New System.Drawing.Point(53, 1817)
        ApagarClienteLabel.Name = "ApagarClienteLabel"
        ApagarClienteLabel.Size = New System.Drawing.Size(91, 15)
        ApagarClienteLabel.TabIndex = 118
        ApagarClienteLabel.Text = "Apagar Cliente:"
        '
        'RecebimentoEmClienteLabel
        '
        RecebimentoEmClienteLabel.AutoSize = True
        RecebimentoEmClienteLabel.Location = New System.Drawing.Point(53, 1847)
        RecebimentoEmClienteLabel.Name = "RecebimentoEmClienteLabel"
        RecebimentoEmClienteLabel.Size = New System.Drawing.Size(147, 15)
        RecebimentoEmClienteLabel.TabIndex = 120
        RecebimentoEmClienteLabel.Text = "Recebimento Em Cliente:"
        '
        'EmitirReciboClienteLabel
        '
        EmitirReciboClienteLabel.AutoSize = True
        EmitirReciboClienteLabel.Location = New System.Drawing.Point(53, 1880)
        EmitirReciboClienteLabel.Name = "EmitirReciboClienteLabel"
        EmitirReciboClienteLabel.Size = New System.Drawing.Size(126, 15)
        EmitirReciboClienteLabel.TabIndex = 122
        EmitirReciboClienteLabel.Text = "Emitir Recibo Cliente:"
        '
        'BancoClienteLabel
        '
        BancoClienteLabel.AutoSize = True
        BancoClienteLabel.Location = New System.Drawing.Point(53, 1912)
        BancoClienteLabel.Name = "BancoClienteLabel"
        BancoClienteLabel.Size = New System.Drawing.Size(86, 15)
        BancoClienteLabel.TabIndex = 124
        BancoClienteLabel.Text = "Banco Cliente:"
        '
        'AgenciaClienteLabel
        '
        AgenciaClienteLabel.AutoSize = True
        AgenciaClienteLabel.Location = New System.Drawing.Point(53, 1942)
        AgenciaClienteLabel.Name = "AgenciaClienteLabel"
        AgenciaClienteLabel.Size = New System.Drawing.Size(96, 15)
        AgenciaClienteLabel.TabIndex = 126
        AgenciaClienteLabel.Text = "Agencia Cliente:"
        '
        'ContaClienteLabel
        '
        ContaClienteLabel.AutoSize = True
        ContaClienteLabel.Location = New System.Drawing.Point(53, 1972)
        ContaClienteLabel.Name = "ContaClienteLabel"
        ContaClienteLabel.Size = New System.Drawing.Size(84, 15)
        ContaClienteLabel.TabIndex = 128
        ContaClienteLabel.Text = "Conta Cliente:"
        '
        'NChequeClienteLabel
        '
        nChequeClienteLabel.AutoSize = True
        nChequeClienteLabel.Location = New System.Drawing.Point(53, 2002)
        nChequeClienteLabel.Name = "NChequeClienteLabel"
        nChequeClienteLabel.Size = New System.Drawing.Size(104, 15)
        nChequeClienteLabel.TabIndex = 130
        nChequeClienteLabel.Text = "n Cheque Cliente:"
        '
        'EmitenteClienteLabel
        '
        EmitenteClienteLabel.AutoSize = True
        EmitenteClienteLabel.Location = New System.Drawing.Point(53, 2032)
        EmitenteClienteLabel.Name = "EmitenteClienteLabel"
        EmitenteClienteLabel.Size = New System.Drawing.Size(103, 15)
        EmitenteClienteLabel.TabIndex = 132
        EmitenteClienteLabel.Text = "Emitente Cliente:"
        '
        'DepositoClienteLabel
        '
        DepositoClienteLabel.AutoSize = True
        DepositoClienteLabel.Location = New System.Drawing.Point(53, 2062)
        DepositoClienteLabel.Name = "DepositoClienteLabel"
        DepositoClienteLabel.Size = New System.Drawing.Size(102, 15)
        DepositoClienteLabel.TabIndex = 134
        DepositoClienteLabel.Text = "Deposito Cliente:"
        '
        'Devolucao1ClienteLabel
        '
        Devolucao1ClienteLabel.AutoSize = True
        Devolucao1ClienteLabel.Location = New System.Drawing.Point(53, 2092)
        Devolucao1ClienteLabel.Name = "Devolucao1ClienteLabel"
        Devolucao1ClienteLabel.Size = New System.Drawing.Size(115, 15)
        Devolucao1ClienteLabel.TabIndex = 136
        Devolucao1ClienteLabel.Text = "Devolucao1Cliente:"
        '
        'Devolucao2ClienteLabel
        '
        Devolucao2ClienteLabel.AutoSize = True
        Devolucao2ClienteLabel.Location = New System.Drawing.Point(53, 2122)
        Devolucao2ClienteLabel.Name = "Devolucao2ClienteLabel"
        Devolucao2ClienteLabel.Size = New System.Drawing.Size(115, 15)
        Devolucao2ClienteLabel.TabIndex = 138
        Devolucao2ClienteLabel.Text = "Devolucao2Cliente:"
        '
        'RepresentacaoClienteLabel
        '
        RepresentacaoClienteLabel.AutoSize = True
        RepresentacaoClienteLabel.Location = New System.Drawing.Point(53, 2152)
        RepresentacaoClienteLabel.Name = "RepresentacaoClienteLabel"
        RepresentacaoClienteLabel.Size = New System.Drawing.Size(135, 15)
        RepresentacaoClienteLabel.TabIndex = 140
        RepresentacaoClienteLabel.Text = "Representacao Cliente:"
        '
        'LiberadoClienteLabel
        '
        LiberadoClienteLabel.AutoSize = True
        LiberadoClienteLabel.Location = New System.Drawing.Point(53, 2184)
        LiberadoClienteLabel.Name = "LiberadoClienteLabel"
        LiberadoClienteLabel.Size = New System.Drawing.Size(100, 15)
        LiberadoClienteLabel.TabIndex = 142
        LiberadoClienteLabel.Text = "Liberado Cliente:"
        '
        'BloqueadoPorAtrazoClienteLabel
        '
        BloqueadoPorAtrazoClienteLabel.AutoSize = True
        BloqueadoPorAtrazoClienteLabel.Location = New System.Drawing.Point(53, 2219)
        BloqueadoPorAtrazoClienteLabel.Name = "BloqueadoPorAtrazoClienteLabel"
        BloqueadoPorAtrazoClienteLabel.Size = New System.Drawing.Size(173, 15)
        BloqueadoPorAtrazoClienteLabel.TabIndex = 144
        BloqueadoPorAtrazoClienteLabel.Text = "Bloqueado Por Atrazo Cliente:"
        '
        'BloqueadoPorAnalizeDeCreditoClienteLabel
        '
        BloqueadoPorAnalizeDeCreditoClienteLabel.AutoSize = True
        BloqueadoPorAnalizeDeCreditoClienteLabel.Location = New System.Drawing.Point(53, 2254)
        BloqueadoPorAnalizeDeCreditoClienteLabel.Name = "BloqueadoPorAnalizeDeCreditoClienteLabel"
        BloqueadoPorAnalizeDeCreditoClienteLabel.Size = New System.Drawing.Size(239, 15)
        BloqueadoPorAnalizeDeCreditoClienteLabel.TabIndex = 146
        BloqueadoPorAnalizeDeCreditoClienteLabel.Text = "Bloqueado Por Analize De Credito Cliente:"
        '
        'BloqueadoPorCriterioDaGerenciaClienteLabel
        '
        BloqueadoPorCriterioDaGerenciaClienteLabel.AutoSize = True
        BloqueadoPorCriterioDaGerenciaClienteLabel.Location = New System.Drawing.Point(53, 2288)
        BloqueadoPorCriterioDaGerenciaClienteLabel.Name = "BloqueadoPorCriterioDaGerenciaClienteLabel"
        BloqueadoPorCriterioDaGerenciaClienteLabel.Size = New System.Drawing.Size(249, 15)
        BloqueadoPorCriterioDaGerenciaClienteLabel.TabIndex = 148
        BloqueadoPorCriterioDaGerenciaClienteLabel.Text = "Bloqueado Por Criterio Da Gerencia Cliente:"
        '
        'DiasPagMensalClienteLabel
        '
        DiasPagMensalClienteLabel.AutoSize = True
        DiasPagMensalClienteLabel.Location = New System.Drawing.Point(53, 2320)
        DiasPagMensalClienteLabel.Name = "DiasPagMensalClienteLabel"
        DiasPagMensalClienteLabel.Size = New System.Drawing.Size(140, 15)
        DiasPagMensalClienteLabel.TabIndex = 150
        DiasPagMensalClienteLabel.Text = "Dias Pag Mensal Cliente:"
        '
        'DiasPagVencimentoClienteLabel
        '
        DiasPagVencimentoClienteLabel.AutoSize = True
        DiasPagVencimentoClienteLabel.Location = New System.Drawing.Point(53, 2350)
        DiasPagVencimentoClienteLabel.Name = "DiasPagVencimentoClienteLabel"
        DiasPagVencimentoClienteLabel.Size = New System.Drawing.Size(168, 15)
        DiasPagVencimentoClienteLabel.TabIndex = 152
        DiasPagVencimentoClienteLabel.Text = "Dias Pag Vencimento Cliente:"
        '
        'CaminhoDaImagemClienteLabel
        '
        CaminhoDaImagemClienteLabel.AutoSize = True
        CaminhoDaImagemClienteLabel.Location = New System.Drawing.Point(53, 2380)
        CaminhoDaImagemClienteLabel.Name = "CaminhoDaImagemClienteLabel"
        CaminhoDaImagemClienteLabel.Size = New System.Drawing.Size(167, 15)
        CaminhoDaImagemClienteLabel.TabIndex = 154
        CaminhoDaImagemClienteLabel.Text = "Caminho Da Imagem Cliente:"
        '
        'ConjugueSocioClienteLabel
        '
        ConjugueSocioClienteLabel.AutoSize = True
        ConjugueSocioClienteLabel.Location = New System.Drawing.Point(53, 2410)
        ConjugueSocioClienteLabel.Name = "ConjugueSocioClienteLabel"
        ConjugueSocioClienteLabel.Size = New System.Drawing.Size(137, 15)
        ConjugueSocioClienteLabel.TabIndex = 156
        ConjugueSocioClienteLabel.Text = "Conjugue Socio Cliente:"
        '
        'PedidoVendaClienteLabel
        '
        PedidoVendaClienteLabel.AutoSize = True
        PedidoVendaClienteLabel.Location = New System.Drawing.Point(53, 2440)
        PedidoVendaClienteLabel.Name = "PedidoVendaClienteLabel"
        PedidoVendaClienteLabel.Size = New System.Drawing.Size(127, 15)
        PedidoVendaClienteLabel.TabIndex = 158
        PedidoVendaClienteLabel.Text = "Pedido Venda Cliente:"
        '
        'ContratoFichaClienteLabel
        '
        ContratoFichaClienteLabel.AutoSize = True
        ContratoFichaClienteLabel.Location = New System.Drawing.Point(53, 2470)
        ContratoFichaClienteLabel.Name = "ContratoFichaClienteLabel"
        ContratoFichaClienteLabel.Size = New System.Drawing.Size(132, 15)
        ContratoFichaClienteLabel.TabIndex = 160
        ContratoFichaClienteLabel.Text = "Contrato Ficha Cliente:"
        '
        'ValorVencidoClienteLabel
        '
        ValorVencidoClienteLabel.AutoSize = True
        ValorVencidoClienteLabel.Location = New System.Drawing.Point(53, 2500)
        ValorVencidoClienteLabel.Name = "ValorVencidoClienteLabel"
        ValorVencidoClienteLabel.Size = New System.Drawing.Size(127, 15)
        ValorVencidoClienteLabel.TabIndex = 162
        ValorVencidoClienteLabel.Text = "Valor Vencido Cliente:"
        '
        'MarcClienteLabel
        '
        MarcClienteLabel.AutoSize = True
        MarcClienteLabel.Location = New System.Drawing.Point(53, 2530)
        MarcClienteLabel.Name = "MarcClienteLabel"
        MarcClienteLabel.Size = New System.Drawing.Size(80, 15)
        MarcClienteLabel.TabIndex = 164
        MarcClienteLabel.Text = "Marc Cliente:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(786, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SairToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "ARQUIVO"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 473)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(2, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(786, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ControleClienteLabel)
        Me.Panel1.Controls.Add(Me.ControleClienteTextBox)
        Me.Panel1.Controls.Add(CodigoClienteLabel)
        Me.Panel1.Controls.Add(Me.CodigoClienteTextBox)
        Me.Panel1.Controls.Add(NomeClienteLabel)
        Me.Panel1.Controls.Add(Me.NomeClienteTextBox)
        Me.Panel1.Controls.Add(EnderecoClienteLabel)
        Me.Panel1.Controls.Add(Me.EnderecoClienteTextBox)
        Me.Panel1.Controls.Add(BairroClienteLabel)
        Me.Panel1.Controls.Add(Me.BairroClienteTextBox)
        Me.Panel1.Controls.Add(CidadeClienteLabel)
        Me.Panel1.Controls.Add(Me.CidadeClienteTextBox)
        Me.Panel1.Controls.Add(EstadoClienteLabel)
        Me.Panel1.Controls.Add(Me.EstadoClienteTextBox)
        Me.Panel1.Controls.Add(CepClienteLabel)
        Me.Panel1.Controls.Add(Me.CepClienteTextBox)
        Me.Panel1.Controls.Add(TelefoneClienteLabel)
        Me.Panel1.Controls.Add(Me.TelefoneClienteTextBox)
        Me.Panel1.Controls.Add(RefBanClienteLabel)
        Me.Panel1.Controls.Add(Me.RefBanClienteTextBox)
        Me.Panel1.Controls.Add(DataCadastroClienteLabel)
        Me.Panel1.Controls.Add(Me.DataCadastroClienteDateTimePicker)
        Me.Panel1.Controls.Add(TipoClienteLabel)
        Me.Panel1.Controls.Add(Me.TipoClienteTextBox)
        Me.Panel1.Controls.Add(VendedorClienteLabel)
        Me.Panel1.Controls.Add(Me.VendedorClienteTextBox)
        Me.Panel1.Controls.Add(ObsClienteLabel)
        Me.Panel1.Controls.Add(Me.ObsClienteTextBox)
        Me.Panel1.Controls.Add(eMailClienteLabel)
        Me.Panel1.Controls.Add(Me.EMailClienteTextBox)
        Me.Panel1.Controls.Add(NumCartaoClienteLabel)
        Me.Panel1.Controls.Add(Me.NumCartaoClienteTextBox)
        Me.Panel1.Controls.Add(ValidadeClienteLabel)
        Me.Panel1.Controls.Add(Me.ValidadeClienteTextBox)
        Me.Panel1.Controls.Add(CGCClienteLabel)
        Me.Panel1.Controls.Add(Me.CGCClienteTextBox)
        Me.Panel1.Controls.Add(LimiteCredClienteLabel)
        Me.Panel1.Controls.Add(Me.LimiteCredClienteTextBox)
        Me.Panel1.Controls.Add(ContatoClienteLabel)
        Me.Panel1.Controls.Add(Me.ContatoClienteTextBox)
        Me.Panel1.Controls.Add(InscricaoEstadClienteLabel)
        Me.Panel1.Controls.Add(Me.InscricaoEstadClienteTextBox)
        Me.Panel1.Controls.Add(AtividadeClienteLabel)
        Me.Panel1.Controls.Add(Me.AtividadeClienteTextBox)
        Me.Panel1.Controls.Add(FaxClienteLabel)
        Me.Panel1.Controls.Add(Me.FaxClienteTextBox)
        Me.Panel1.Controls.Add(FisicaClienteLabel)
        Me.Panel1.Controls.Add(Me.FisicaClienteCheckBox)
        Me.Panel1.Controls.Add(JuridicaClienteLabel)
        Me.Panel1.Controls.Add(Me.JuridicaClienteCheckBox)
        Me.Panel1.Controls.Add(IdentidadeClienteLabel)
        Me.Panel1.Controls.Add(Me.IdentidadeClienteTextBox)
        Me.Panel1.Controls.Add(CpfClienteLabel)
        Me.Panel1.Controls.Add(Me.CpfClienteTextBox)
        Me.Panel1.Controls.Add(NascimentoClienteLabel)
        Me.Panel1.Controls.Add(Me.NascimentoClienteDateTimePicker)
        Me.Panel1.Controls.Add(FiliacaoClienteLabel)
        Me.Panel1.Controls.Add(Me.FiliacaoClienteTextBox)
        Me.Panel1.Controls.Add(ProfissaoClienteLabel)
        Me.Panel1.Controls.Add(Me.ProfissaoClienteTextBox)
        Me.Panel1.Controls.Add(FantasiaApelidoClienteLabel)
        Me.Panel1.Controls.Add(Me.FantasiaApelidoClienteTextBox)
        Me.Panel1.Controls.Add(UlTvendaClienteLabel)
        Me.Panel1.Controls.Add(Me.UlTvendaClienteDateTimePicker)
        Me.Panel1.Controls.Add(InativoClienteLabel)
        Me.Panel1.Controls.Add(Me.InativoClienteCheckBox)
        Me.Panel1.Controls.Add(rdMensalClienteLabel)
        Me.Panel1.Controls.Add(Me.RdMensalClienteTextBox)
        Me.Panel1.Controls.Add(EmpresaClienteLabel)
        Me.Panel1.Controls.Add(Me.EmpresaClienteTextBox)
        Me.Panel1.Controls.Add(DataCobrancaClienteLabel)
        Me.Panel1.Controls.Add(Me.DataCobrancaClienteDateTimePicker)
        Me.Panel1.Controls.Add(ComplementoClienteLabel)
        Me.Panel1.Controls.Add(Me.ComplementoClienteTextBox)
        Me.Panel1.Controls.Add(CodRegimeTribClienteLabel)
        Me.Panel1.Controls.Add(Me.CodRegimeTribClienteTextBox)
        Me.Panel1.Controls.Add(RegimeTributarioClienteLabel)
        Me.Panel1.Controls.Add(Me.RegimeTributarioClienteTextBox)
        Me.Panel1.Controls.Add(CelularClienteLabel)
        Me.Panel1.Controls.Add(Me.CelularClienteTextBox)
        Me.Panel1.Controls.Add(CodMunicipioClienteLabel)
        Me.Panel1.Controls.Add(Me.CodMunicipioClienteTextBox)
        Me.Panel1.Controls.Add(NumeroClienteLabel)
        Me.Panel1.Controls.Add(Me.NumeroClienteTextBox)
        Me.Panel1.Controls.Add(TipoPrecoClienteLabel)
        Me.Panel1.Controls.Add(Me.TipoPrecoClienteTextBox)
        Me.Panel1.Controls.Add(CodPaisClienteLabel)
        Me.Panel1.Controls.Add(Me.CodPaisClienteTextBox)
        Me.Panel1.Controls.Add(MatriculaConvenioClienteLabel)
        Me.Panel1.Controls.Add(Me.MatriculaConvenioClienteTextBox)
        Me.Panel1.Controls.Add(TipoDocClienteLabel)
        Me.Panel1.Controls.Add(Me.TipoDocClienteTextBox)
        Me.Panel1.Controls.Add(DataUltFaturaClienteLabel)
        Me.Panel1.Controls.Add(Me.DataUltFaturaClienteDateTimePicker)
        Me.Panel1.Controls.Add(limiteClienteLabel)
        Me.Panel1.Controls.Add(Me.LimiteClienteTextBox)
        Me.Panel1.Controls.Add(SaldoLimiteLabel)
        Me.Panel1.Controls.Add(Me.SaldoLimiteTextBox)
        Me.Panel1.Controls.Add(ReceberClienteLabel)
        Me.Panel1.Controls.Add(Me.ReceberClienteTextBox)
        Me.Panel1.Controls.Add(RecebidasClienteLabel)
        Me.Panel1.Controls.Add(Me.RecebidasClienteTextBox)
        Me.Panel1.Controls.Add(VencidasClienteLabel)
        Me.Panel1.Controls.Add(Me.VencidasClienteDateTimePicker)
        Me.Panel1.Controls.Add(UltimaVendaClienteLabel)
        Me.Panel1.Controls.Add(Me.UltimaVendaClienteDateTimePicker)
        Me.Panel1.Controls.Add(DiaPagamentoClienteLabel)
        Me.Panel1.Controls.Add(Me.DiaPagamentoClienteDateTimePicker)
        Me.Panel1.Controls.Add(tipoPrazoClienteLabel)
        Me.Panel1.Controls.Add(Me.TipoPrazoClienteTextBox)
        Me.Panel1.Controls.Add(CaixaClienteLabel)
        Me.Panel1.Controls.Add(Me.CaixaClienteTextBox)
        Me.Panel1.Controls.Add(UsuarioClienteLabel)
        Me.Panel1.Controls.Add(Me.UsuarioClienteTextBox)
        Me.Panel1.Controls.Add(DividaClienteLabel)
        Me.Panel1.Controls.Add(Me.DividaClienteTextBox)
        Me.Panel1.Controls.Add(jurosClienteLabel)
        Me.Panel1.Controls.Add(Me.JurosClienteTextBox)
        Me.Panel1.Controls.Add(ApagarClienteLabel)
        Me.Panel1.Controls.Add(Me.ApagarClienteTextBox)
        Me.Panel1.Controls.Add(RecebimentoEmClienteLabel)
        Me.Panel1.Controls.Add(Me.RecebimentoEmClienteTextBox)
        Me.Panel1.Controls.Add(EmitirReciboClienteLabel)
        Me.Panel1.Controls.Add(Me.EmitirReciboClienteCheckBox)
        Me.Panel1.Controls.Add(BancoClienteLabel)
        Me.Panel1.Controls.Add(Me.BancoClienteTextBox)
        Me.Panel1.Controls.Add(AgenciaClienteLabel)
        Me.Panel1.Controls.Add(Me.AgenciaClienteTextBox)
        Me.Panel1.Controls.Add(ContaClienteLabel)
        Me.Panel1.Controls.Add(Me.ContaClienteTextBox)
        Me.Panel1.Controls.Add(nChequeClienteLabel)
        Me.Panel1.Controls.Add(Me.NChequeClienteTextBox)
        Me.Panel1.Controls.Add(EmitenteClienteLabel)
        Me.Panel1.Controls.Add(Me.EmitenteClienteTextBox)
        Me.Panel1.Controls.Add(DepositoClienteLabel)
        Me.Panel1.Controls.Add(Me.DepositoClienteTextBox)
        Me.Panel1.Controls.Add(Devolucao1ClienteLabel)
        Me.Panel1.Controls.Add(Me.Devolucao1ClienteTextBox)
        Me.Panel1.Controls.Add(Devolucao2ClienteLabel)
        Me.Panel1.Controls.Add(Me.Devolucao2ClienteTextBox)
        Me.Panel1.Controls.Add(RepresentacaoClienteLabel)
        Me.Panel1.Controls.Add(Me.RepresentacaoClienteTextBox)
        Me.Panel1.Controls.Add(LiberadoClienteLabel)
        Me.Panel1.Controls.Add(Me.LiberadoClienteCheckBox)
        Me.Panel1.Controls.Add(BloqueadoPorAtrazoClienteLabel)
        Me.Panel1.Controls.Add(Me.BloqueadoPorAtrazoClienteCheckBox)
        Me.Panel1.Controls.Add(BloqueadoPorAnalizeDeCreditoClienteLabel)
        Me.Panel1.Controls.Add(Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox)
        Me.Panel1.Controls.Add(BloqueadoPorCriterioDaGerenciaClienteLabel)
        Me.Panel1.Controls.Add(Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox)
        Me.Panel1.Controls.Add(DiasPagMensalClienteLabel)
        Me.Panel1.Controls.Add(Me.DiasPagMensalClienteTextBox)
        Me.Panel1.Controls.Add(DiasPagVencimentoClienteLabel)
        Me.Panel1.Controls.Add(Me.DiasPagVencimentoClienteTextBox)
        Me.Panel1.Controls.Add(CaminhoDaImagemClienteLabel)
        Me.Panel1.Controls.Add(Me.CaminhoDaImagemClienteTextBox)
        Me.Panel1.Controls.Add(ConjugueSocioClienteLabel)
        Me.Panel1.Controls.Add(Me.ConjugueSocioClienteTextBox)
        Me.Panel1.Controls.Add(PedidoVendaClienteLabel)
        Me.Panel1.Controls.Add(Me.PedidoVendaClienteTextBox)
        Me.Panel1.Controls.Add(ContratoFichaClienteLabel)
        Me.Panel1.Controls.Add(Me.ContratoFichaClienteTextBox)
        Me.Panel1.Controls.Add(ValorVencidoClienteLabel)
        Me.Panel1.Controls.Add(Me.ValorVencidoClienteTextBox)
        Me.Panel1.Controls.Add(MarcClienteLabel)
        Me.Panel1.Controls.Add(Me.MarcClienteTextBox)
        Me.Panel1.Location = New System.Drawing.Point(467, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(56, 11)
        Me.Panel1.TabIndex = 2
        '
        'ControleClienteTextBox
        '
        Me.ControleClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ControleCliente", True))
        Me.ControleClienteTextBox.Location = New System.Drawing.Point(308, 30)
        Me.ControleClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ControleClienteTextBox.Name = "ControleClienteTextBox"
        Me.ControleClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ControleClienteTextBox.TabIndex = 1
        '
        'TAB_CLIENTEBindingSource
        '
        Me.TAB_CLIENTEBindingSource.DataMember = "TAB_CLIENTE"
        Me.TAB_CLIENTEBindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodigoClienteTextBox
        '
        Me.CodigoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodigoCliente", True))
        Me.CodigoClienteTextBox.Location = New System.Drawing.Point(308, 60)
        Me.CodigoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CodigoClienteTextBox.Name = "CodigoClienteTextBox"
        Me.CodigoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CodigoClienteTextBox.TabIndex = 3
        '
        'NomeClienteTextBox
        '
        Me.NomeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "NomeCliente", True))
        Me.NomeClienteTextBox.Location = New System.Drawing.Point(308, 90)
        Me.NomeClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NomeClienteTextBox.Name = "NomeClienteTextBox"
        Me.NomeClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.NomeClienteTextBox.TabIndex = 5
        '
        'EnderecoClienteTextBox
        '
        Me.EnderecoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EnderecoCliente", True))
        Me.EnderecoClienteTextBox.Location = New System.Drawing.Point(308, 120)
        Me.EnderecoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EnderecoClienteTextBox.Name = "EnderecoClienteTextBox"
        Me.EnderecoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.EnderecoClienteTextBox.TabIndex = 7
        '
        'BairroClienteTextBox
        '
        Me.BairroClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "BairroCliente", True))
        Me.BairroClienteTextBox.Location = New System.Drawing.Point(308, 150)
        Me.BairroClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BairroClienteTextBox.Name = "BairroClienteTextBox"
        Me.BairroClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.BairroClienteTextBox.TabIndex = 9
        '
        'CidadeClienteTextBox
        '
        Me.CidadeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CidadeCliente", True))
        Me.CidadeClienteTextBox.Location = New System.Drawing.Point(308, 180)
        Me.CidadeClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CidadeClienteTextBox.Name = "CidadeClienteTextBox"
        Me.CidadeClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CidadeClienteTextBox.TabIndex = 11
        '
        'EstadoClienteTextBox
        '
        Me.EstadoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EstadoCliente", True))
        Me.EstadoClienteTextBox.Location = New System.Drawing.Point(308, 210)
        Me.EstadoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EstadoClienteTextBox.Name = "EstadoClienteTextBox"
        Me.EstadoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.EstadoClienteTextBox.TabIndex = 13
        '
        'CepClienteTextBox
        '
        Me.CepClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CepCliente", True))
        Me.CepClienteTextBox.Location = New System.Drawing.Point(308, 240)
        Me.CepClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CepClienteTextBox.Name = "CepClienteTextBox"
        Me.CepClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CepClienteTextBox.TabIndex = 15
        '
        'TelefoneClienteTextBox
        '
        Me.TelefoneClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "TelefoneCliente", True))
        Me.TelefoneClienteTextBox.Location = New System.Drawing.Point(308, 270)
        Me.TelefoneClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TelefoneClienteTextBox.Name = "TelefoneClienteTextBox"
        Me.TelefoneClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.TelefoneClienteTextBox.TabIndex = 17
        '
        'RefBanClienteTextBox
        '
        Me.RefBanClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "RefBanCliente", True))
        Me.RefBanClienteTextBox.Location = New System.Drawing.Point(308, 300)
        Me.RefBanClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RefBanClienteTextBox.Name = "RefBanClienteTextBox"
        Me.RefBanClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.RefBanClienteTextBox.TabIndex = 19
        '
        'DataCadastroClienteDateTimePicker
        '
        Me.DataCadastroClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "DataCadastroCliente", True))
        Me.DataCadastroClienteDateTimePicker.Location = New System.Drawing.Point(308, 330)
        Me.DataCadastroClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataCadastroClienteDateTimePicker.Name = "DataCadastroClienteDateTimePicker"
        Me.DataCadastroClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.DataCadastroClienteDateTimePicker.TabIndex = 21
        '
        'TipoClienteTextBox
        '
        Me.TipoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "TipoCliente", True))
        Me.TipoClienteTextBox.Location = New System.Drawing.Point(308, 360)
        Me.TipoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TipoClienteTextBox.Name = "TipoClienteTextBox"
        Me.TipoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.TipoClienteTextBox.TabIndex = 23
        '
        'VendedorClienteTextBox
        '
        Me.VendedorClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "VendedorCliente", True))
        Me.VendedorClienteTextBox.Location = New System.Drawing.Point(308, 390)
        Me.VendedorClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VendedorClienteTextBox.Name = "VendedorClienteTextBox"
        Me.VendedorClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.VendedorClienteTextBox.TabIndex = 25
        '
        'ObsClienteTextBox
        '
        Me.ObsClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ObsCliente", True))
        Me.ObsClienteTextBox.Location = New System.Drawing.Point(308, 420)
        Me.ObsClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ObsClienteTextBox.Name = "ObsClienteTextBox"
        Me.ObsClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ObsClienteTextBox.TabIndex = 27
        '
        'EMailClienteTextBox
        '
        Me.EMailClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "eMailCliente", True))
        Me.EMailClienteTextBox.Location = New System.Drawing.Point(308, 450)
        Me.EMailClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EMailClienteTextBox.Name = "EMailClienteTextBox"
        Me.EMailClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.EMailClienteTextBox.TabIndex = 29
        '
        'NumCartaoClienteTextBox
        '
        Me.NumCartaoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "NumCartaoCliente", True))
        Me.NumCartaoClienteTextBox.Location = New System.Drawing.Point(308, 480)
        Me.NumCartaoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumCartaoClienteTextBox.Name = "NumCartaoClienteTextBox"
        Me.NumCartaoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.NumCartaoClienteTextBox.TabIndex = 31
        '
        'ValidadeClienteTextBox
        '
        Me.ValidadeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ValidadeCliente", True))
        Me.ValidadeClienteTextBox.Location = New System.Drawing.Point(308, 510)
        Me.ValidadeClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ValidadeClienteTextBox.Name = "ValidadeClienteTextBox"
        Me.ValidadeClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ValidadeClienteTextBox.TabIndex = 33
        '
        'CGCClienteTextBox
        '
        Me.CGCClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CGCCliente", True))
        Me.CGCClienteTextBox.Location = New System.Drawing.Point(308, 540)
        Me.CGCClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CGCClienteTextBox.Name = "CGCClienteTextBox"
        Me.CGCClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CGCClienteTextBox.TabIndex = 35
        '
        'LimiteCredClienteTextBox
        '
        Me.LimiteCredClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "LimiteCredCliente", True))
        Me.LimiteCredClienteTextBox.Location = New System.Drawing.Point(308, 570)
        Me.LimiteCredClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LimiteCredClienteTextBox.Name = "LimiteCredClienteTextBox"
        Me.LimiteCredClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.LimiteCredClienteTextBox.TabIndex = 37
        '
        'ContatoClienteTextBox
        '
        Me.ContatoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ContatoCliente", True))
        Me.ContatoClienteTextBox.Location = New System.Drawing.Point(308, 600)
        Me.ContatoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ContatoClienteTextBox.Name = "ContatoClienteTextBox"
        Me.ContatoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ContatoClienteTextBox.TabIndex = 39
        '
        'InscricaoEstadClienteTextBox
        '
        Me.InscricaoEstadClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "InscricaoEstadCliente", True))
        Me.InscricaoEstadClienteTextBox.Location = New System.Drawing.Point(308, 630)
        Me.InscricaoEstadClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.InscricaoEstadClienteTextBox.Name = "InscricaoEstadClienteTextBox"
        Me.InscricaoEstadClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.InscricaoEstadClienteTextBox.TabIndex = 41
        '
        'AtividadeClienteTextBox
        '
        Me.AtividadeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "AtividadeCliente", True))
        Me.AtividadeClienteTextBox.Location = New System.Drawing.Point(308, 660)
        Me.AtividadeClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AtividadeClienteTextBox.Name = "AtividadeClienteTextBox"
        Me.AtividadeClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.AtividadeClienteTextBox.TabIndex = 43
        '
        'FaxClienteTextBox
        '
        Me.FaxClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "FaxCliente", True))
        Me.FaxClienteTextBox.Location = New System.Drawing.Point(308, 690)
        Me.FaxClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FaxClienteTextBox.Name = "FaxClienteTextBox"
        Me.FaxClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.FaxClienteTextBox.TabIndex = 45
        '
        'FisicaClienteCheckBox
        '
        Me.FisicaClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "FisicaCliente", True))
        Me.FisicaClienteCheckBox.Location = New System.Drawing.Point(308, 720)
        Me.FisicaClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FisicaClienteCheckBox.Name = "FisicaClienteCheckBox"
        Me.FisicaClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.FisicaClienteCheckBox.TabIndex = 47
        Me.FisicaClienteCheckBox.Text = "CheckBox1"
        Me.FisicaClienteCheckBox.UseVisualStyleBackColor = True
        '
        'JuridicaClienteCheckBox
        '
        Me.JuridicaClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "JuridicaCliente", True))
        Me.JuridicaClienteCheckBox.Location = New System.Drawing.Point(308, 755)
        Me.JuridicaClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.JuridicaClienteCheckBox.Name = "JuridicaClienteCheckBox"
        Me.JuridicaClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.JuridicaClienteCheckBox.TabIndex = 49
        Me.JuridicaClienteCheckBox.Text = "CheckBox1"
        Me.JuridicaClienteCheckBox.UseVisualStyleBackColor = True
        '
        'IdentidadeClienteTextBox
        '
        Me.IdentidadeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "IdentidadeCliente", True))
        Me.IdentidadeClienteTextBox.Location = New System.Drawing.Point(308, 789)
        Me.IdentidadeClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IdentidadeClienteTextBox.Name = "IdentidadeClienteTextBox"
        Me.IdentidadeClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.IdentidadeClienteTextBox.TabIndex = 51
        '
        'CpfClienteTextBox
        '
        Me.CpfClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CpfCliente", True))
        Me.CpfClienteTextBox.Location = New System.Drawing.Point(308, 819)
        Me.CpfClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CpfClienteTextBox.Name = "CpfClienteTextBox"
        Me.CpfClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CpfClienteTextBox.TabIndex = 53
        '
        'NascimentoClienteDateTimePicker
        '
        Me.NascimentoClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "NascimentoCliente", True))
        Me.NascimentoClienteDateTimePicker.Location = New System.Drawing.Point(308, 849)
        Me.NascimentoClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NascimentoClienteDateTimePicker.Name = "NascimentoClienteDateTimePicker"
        Me.NascimentoClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.NascimentoClienteDateTimePicker.TabIndex = 55
        '
        'FiliacaoClienteTextBox
        '
        Me.FiliacaoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "FiliacaoCliente", True))
        Me.FiliacaoClienteTextBox.Location = New System.Drawing.Point(308, 879)
        Me.FiliacaoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FiliacaoClienteTextBox.Name = "FiliacaoClienteTextBox"
        Me.FiliacaoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.FiliacaoClienteTextBox.TabIndex = 57
        '
        'ProfissaoClienteTextBox
        '
        Me.ProfissaoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ProfissaoCliente", True))
        Me.ProfissaoClienteTextBox.Location = New System.Drawing.Point(308, 909)
        Me.ProfissaoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProfissaoClienteTextBox.Name = "ProfissaoClienteTextBox"
        Me.ProfissaoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ProfissaoClienteTextBox.TabIndex = 59
        '
        'FantasiaApelidoClienteTextBox
        '
        Me.FantasiaApelidoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "FantasiaApelidoCliente", True))
        Me.FantasiaApelidoClienteTextBox.Location = New System.Drawing.Point(308, 939)
        Me.FantasiaApelidoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FantasiaApelidoClienteTextBox.Name = "FantasiaApelidoClienteTextBox"
        Me.FantasiaApelidoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.FantasiaApelidoClienteTextBox.TabIndex = 61
        '
        'UlTvendaClienteDateTimePicker
        '
        Me.UlTvendaClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "UlTvendaCliente", True))
        Me.UlTvendaClienteDateTimePicker.Location = New System.Drawing.Point(308, 969)
        Me.UlTvendaClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UlTvendaClienteDateTimePicker.Name = "UlTvendaClienteDateTimePicker"
        Me.UlTvendaClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.UlTvendaClienteDateTimePicker.TabIndex = 63
        '
        'InativoClienteCheckBox
        '
        Me.InativoClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "InativoCliente", True))
        Me.InativoClienteCheckBox.Location = New System.Drawing.Point(308, 999)
        Me.InativoClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.InativoClienteCheckBox.Name = "InativoClienteCheckBox"
        Me.InativoClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.InativoClienteCheckBox.TabIndex = 65
        Me.InativoClienteCheckBox.Text = "CheckBox1"
        Me.InativoClienteCheckBox.UseVisualStyleBackColor = True
        '
        'RdMensalClienteTextBox
        '
        Me.RdMensalClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "RdMensalCliente", True))
        Me.RdMensalClienteTextBox.Location = New System.Drawing.Point(308, 1034)
        Me.RdMensalClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RdMensalClienteTextBox.Name = "RdMensalClienteTextBox"
        Me.RdMensalClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.RdMensalClienteTextBox.TabIndex = 67
        '
        'EmpresaClienteTextBox
        '
        Me.EmpresaClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EmpresaCliente", True))
        Me.EmpresaClienteTextBox.Location = New System.Drawing.Point(308, 1064)
        Me.EmpresaClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmpresaClienteTextBox.Name = "EmpresaClienteTextBox"
        Me.EmpresaClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.EmpresaClienteTextBox.TabIndex = 69
        '
        'DataCobrancaClienteDateTimePicker
        '
        Me.DataCobrancaClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "DataCobrancaCliente", True))
        Me.DataCobrancaClienteDateTimePicker.Location = New System.Drawing.Point(308, 1094)
        Me.DataCobrancaClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataCobrancaClienteDateTimePicker.Name = "DataCobrancaClienteDateTimePicker"
        Me.DataCobrancaClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.DataCobrancaClienteDateTimePicker.TabIndex = 71
        '
        'ComplementoClienteTextBox
        '
        Me.ComplementoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ComplementoCliente", True))
        Me.ComplementoClienteTextBox.Location = New System.Drawing.Point(308, 1124)
        Me.ComplementoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComplementoClienteTextBox.Name = "ComplementoClienteTextBox"
        Me.ComplementoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ComplementoClienteTextBox.TabIndex = 73
        '
        'CodRegimeTribClienteTextBox
        '
        Me.CodRegimeTribClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodRegimeTribCliente", True))
        Me.CodRegimeTribClienteTextBox.Location = New System.Drawing.Point(308, 1154)
        Me.CodRegimeTribClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CodRegimeTribClienteTextBox.Name = "CodRegimeTribClienteTextBox"
        Me.CodRegimeTribClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CodRegimeTribClienteTextBox.TabIndex = 75
        '
        'RegimeTributarioClienteTextBox
        '
        Me.RegimeTributarioClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "RegimeTributarioCliente", True))
        Me.RegimeTributarioClienteTextBox.Location = New System.Drawing.Point(308, 1184)
        Me.RegimeTributarioClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RegimeTributarioClienteTextBox.Name = "RegimeTributarioClienteTextBox"
        Me.RegimeTributarioClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.RegimeTributarioClienteTextBox.TabIndex = 77
        '
        'CelularClienteTextBox
        '
        Me.CelularClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CelularCliente", True))
        Me.CelularClienteTextBox.Location = New System.Drawing.Point(308, 1214)
        Me.CelularClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CelularClienteTextBox.Name = "CelularClienteTextBox"
        Me.CelularClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CelularClienteTextBox.TabIndex = 79
        '
        'CodMunicipioClienteTextBox
        '
        Me.CodMunicipioClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodMunicipioCliente", True))
        Me.CodMunicipioClienteTextBox.Location = New System.Drawing.Point(308, 1244)
        Me.CodMunicipioClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CodMunicipioClienteTextBox.Name = "CodMunicipioClienteTextBox"
        Me.CodMunicipioClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CodMunicipioClienteTextBox.TabIndex = 81
        '
        'NumeroClienteTextBox
        '
        Me.NumeroClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "NumeroCliente", True))
        Me.NumeroClienteTextBox.Location = New System.Drawing.Point(308, 1274)
        Me.NumeroClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumeroClienteTextBox.Name = "NumeroClienteTextBox"
        Me.NumeroClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.NumeroClienteTextBox.TabIndex = 83
        '
        'TipoPrecoClienteTextBox
        '
        Me.TipoPrecoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "TipoPrecoCliente", True))
        Me.TipoPrecoClienteTextBox.Location = New System.Drawing.Point(308, 1304)
        Me.TipoPrecoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TipoPrecoClienteTextBox.Name = "TipoPrecoClienteTextBox"
        Me.TipoPrecoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.TipoPrecoClienteTextBox.TabIndex = 85
        '
        'CodPaisClienteTextBox
        '
        Me.CodPaisClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodPaisCliente", True))
        Me.CodPaisClienteTextBox.Location = New System.Drawing.Point(308, 1334)
        Me.CodPaisClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CodPaisClienteTextBox.Name = "CodPaisClienteTextBox"
        Me.CodPaisClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CodPaisClienteTextBox.TabIndex = 87
        '
        'MatriculaConvenioClienteTextBox
        '
        Me.MatriculaConvenioClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "MatriculaConvenioCliente", True))
        Me.MatriculaConvenioClienteTextBox.Location = New System.Drawing.Point(308, 1364)
        Me.MatriculaConvenioClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MatriculaConvenioClienteTextBox.Name = "MatriculaConvenioClienteTextBox"
        Me.MatriculaConvenioClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.MatriculaConvenioClienteTextBox.TabIndex = 89
        '
        'TipoDocClienteTextBox
        '
        Me.TipoDocClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "TipoDocCliente", True))
        Me.TipoDocClienteTextBox.Location = New System.Drawing.Point(308, 1394)
        Me.TipoDocClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TipoDocClienteTextBox.Name = "TipoDocClienteTextBox"
        Me.TipoDocClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.TipoDocClienteTextBox.TabIndex = 91
        '
        'DataUltFaturaClienteDateTimePicker
        '
        Me.DataUltFaturaClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "DataUltFaturaCliente", True))
        Me.DataUltFaturaClienteDateTimePicker.Location = New System.Drawing.Point(308, 1424)
        Me.DataUltFaturaClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataUltFaturaClienteDateTimePicker.Name = "DataUltFaturaClienteDateTimePicker"
        Me.DataUltFaturaClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.DataUltFaturaClienteDateTimePicker.TabIndex = 93
        '
        'LimiteClienteTextBox
        '
        Me.LimiteClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "LimiteCliente", True))
        Me.LimiteClienteTextBox.Location = New System.Drawing.Point(308, 1454)
        Me.LimiteClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LimiteClienteTextBox.Name = "LimiteClienteTextBox"
        Me.LimiteClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.LimiteClienteTextBox.TabIndex = 95
        '
        'SaldoLimiteTextBox
        '
        Me.SaldoLimiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "SaldoLimite", True))
        Me.SaldoLimiteTextBox.Location = New System.Drawing.Point(308, 1484)
        Me.SaldoLimiteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaldoLimiteTextBox.Name = "SaldoLimiteTextBox"
        Me.SaldoLimiteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.SaldoLimiteTextBox.TabIndex = 97
        '
        'ReceberClienteTextBox
        '
        Me.ReceberClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ReceberCliente", True))
        Me.ReceberClienteTextBox.Location = New System.Drawing.Point(308, 1514)
        Me.ReceberClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReceberClienteTextBox.Name = "ReceberClienteTextBox"
        Me.ReceberClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ReceberClienteTextBox.TabIndex = 99
        '
        'RecebidasClienteTextBox
        '
        Me.RecebidasClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "RecebidasCliente", True))
        Me.RecebidasClienteTextBox.Location = New System.Drawing.Point(308, 1544)
        Me.RecebidasClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RecebidasClienteTextBox.Name = "RecebidasClienteTextBox"
        Me.RecebidasClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.RecebidasClienteTextBox.TabIndex = 101
        '
        'VencidasClienteDateTimePicker
        '
        Me.VencidasClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "VencidasCliente", True))
        Me.VencidasClienteDateTimePicker.Location = New System.Drawing.Point(308, 1574)
        Me.VencidasClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VencidasClienteDateTimePicker.Name = "VencidasClienteDateTimePicker"
        Me.VencidasClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.VencidasClienteDateTimePicker.TabIndex = 103
        '
        'UltimaVendaClienteDateTimePicker
        '
        Me.UltimaVendaClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "UltimaVendaCliente", True))
        Me.UltimaVendaClienteDateTimePicker.Location = New System.Drawing.Point(308, 1604)
        Me.UltimaVendaClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UltimaVendaClienteDateTimePicker.Name = "UltimaVendaClienteDateTimePicker"
        Me.UltimaVendaClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.UltimaVendaClienteDateTimePicker.TabIndex = 105
        '
        'DiaPagamentoClienteDateTimePicker
        '
        Me.DiaPagamentoClienteDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_CLIENTEBindingSource, "DiaPagamentoCliente", True))
        Me.DiaPagamentoClienteDateTimePicker.Location = New System.Drawing.Point(308, 1634)
        Me.DiaPagamentoClienteDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DiaPagamentoClienteDateTimePicker.Name = "DiaPagamentoClienteDateTimePicker"
        Me.DiaPagamentoClienteDateTimePicker.Size = New System.Drawing.Size(233, 23)
        Me.DiaPagamentoClienteDateTimePicker.TabIndex = 107
        '
        'TipoPrazoClienteTextBox
        '
        Me.TipoPrazoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "TipoPrazoCliente", True))
        Me.TipoPrazoClienteTextBox.Location = New System.Drawing.Point(308, 1664)
        Me.TipoPrazoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TipoPrazoClienteTextBox.Name = "TipoPrazoClienteTextBox"
        Me.TipoPrazoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.TipoPrazoClienteTextBox.TabIndex = 109
        '
        'CaixaClienteTextBox
        '
        Me.CaixaClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CaixaCliente", True))
        Me.CaixaClienteTextBox.Location = New System.Drawing.Point(308, 1694)
        Me.CaixaClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CaixaClienteTextBox.Name = "CaixaClienteTextBox"
        Me.CaixaClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CaixaClienteTextBox.TabIndex = 111
        '
        'UsuarioClienteTextBox
        '
        Me.UsuarioClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "UsuarioCliente", True))
        Me.UsuarioClienteTextBox.Location = New System.Drawing.Point(308, 1724)
        Me.UsuarioClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UsuarioClienteTextBox.Name = "UsuarioClienteTextBox"
        Me.UsuarioClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.UsuarioClienteTextBox.TabIndex = 113
        '
        'DividaClienteTextBox
        '
        Me.DividaClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "DividaCliente", True))
        Me.DividaClienteTextBox.Location = New System.Drawing.Point(308, 1754)
        Me.DividaClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DividaClienteTextBox.Name = "DividaClienteTextBox"
        Me.DividaClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.DividaClienteTextBox.TabIndex = 115
        '
        'JurosClienteTextBox
        '
        Me.JurosClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "JurosCliente", True))
        Me.JurosClienteTextBox.Location = New System.Drawing.Point(308, 1784)
        Me.JurosClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.JurosClienteTextBox.Name = "JurosClienteTextBox"
        Me.JurosClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.JurosClienteTextBox.TabIndex = 117
        '
        'ApagarClienteTextBox
        '
        Me.ApagarClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ApagarCliente", True))
        Me.ApagarClienteTextBox.Location = New System.Drawing.Point(308, 1814)
        Me.ApagarClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ApagarClienteTextBox.Name = "ApagarClienteTextBox"
        Me.ApagarClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ApagarClienteTextBox.TabIndex = 119
        '
        'RecebimentoEmClienteTextBox
        '
        Me.RecebimentoEmClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "RecebimentoEmCliente", True))
        Me.RecebimentoEmClienteTextBox.Location = New System.Drawing.Point(308, 1844)
        Me.RecebimentoEmClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RecebimentoEmClienteTextBox.Name = "RecebimentoEmClienteTextBox"
        Me.RecebimentoEmClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.RecebimentoEmClienteTextBox.TabIndex = 121
        '
        'EmitirReciboClienteCheckBox
        '
        Me.EmitirReciboClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "EmitirReciboCliente", True))
        Me.EmitirReciboClienteCheckBox.Location = New System.Drawing.Point(308, 1874)
        Me.EmitirReciboClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmitirReciboClienteCheckBox.Name = "EmitirReciboClienteCheckBox"
        Me.EmitirReciboClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.EmitirReciboClienteCheckBox.TabIndex = 123
        Me.EmitirReciboClienteCheckBox.Text = "CheckBox1"
        Me.EmitirReciboClienteCheckBox.UseVisualStyleBackColor = True
        '
        'BancoClienteTextBox
        '
        Me.BancoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "BancoCliente", True))
        Me.BancoClienteTextBox.Location = New System.Drawing.Point(308, 1909)
        Me.BancoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BancoClienteTextBox.Name = "BancoClienteTextBox"
        Me.BancoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.BancoClienteTextBox.TabIndex = 125
        '
        'AgenciaClienteTextBox
        '
        Me.AgenciaClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "AgenciaCliente", True))
        Me.AgenciaClienteTextBox.Location = New System.Drawing.Point(308, 1939)
        Me.AgenciaClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AgenciaClienteTextBox.Name = "AgenciaClienteTextBox"
        Me.AgenciaClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.AgenciaClienteTextBox.TabIndex = 127
        '
        'ContaClienteTextBox
        '
        Me.ContaClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ContaCliente", True))
        Me.ContaClienteTextBox.Location = New System.Drawing.Point(308, 1969)
        Me.ContaClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ContaClienteTextBox.Name = "ContaClienteTextBox"
        Me.ContaClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ContaClienteTextBox.TabIndex = 129
        '
        'NChequeClienteTextBox
        '
        Me.NChequeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "nChequeCliente", True))
        Me.NChequeClienteTextBox.Location = New System.Drawing.Point(308, 1999)
        Me.NChequeClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NChequeClienteTextBox.Name = "NChequeClienteTextBox"
        Me.NChequeClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.NChequeClienteTextBox.TabIndex = 131
        '
        'EmitenteClienteTextBox
        '
        Me.EmitenteClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EmitenteCliente", True))
        Me.EmitenteClienteTextBox.Location = New System.Drawing.Point(308, 2029)
        Me.EmitenteClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmitenteClienteTextBox.Name = "EmitenteClienteTextBox"
        Me.EmitenteClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.EmitenteClienteTextBox.TabIndex = 133
        '
        'DepositoClienteTextBox
        '
        Me.DepositoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "DepositoCliente", True))
        Me.DepositoClienteTextBox.Location = New System.Drawing.Point(308, 2059)
        Me.DepositoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DepositoClienteTextBox.Name = "DepositoClienteTextBox"
        Me.DepositoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.DepositoClienteTextBox.TabIndex = 135
        '
        'Devolucao1ClienteTextBox
        '
        Me.Devolucao1ClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "Devolucao1Cliente", True))
        Me.Devolucao1ClienteTextBox.Location = New System.Drawing.Point(308, 2089)
        Me.Devolucao1ClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Devolucao1ClienteTextBox.Name = "Devolucao1ClienteTextBox"
        Me.Devolucao1ClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.Devolucao1ClienteTextBox.TabIndex = 137
        '
        'Devolucao2ClienteTextBox
        '
        Me.Devolucao2ClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "Devolucao2Cliente", True))
        Me.Devolucao2ClienteTextBox.Location = New System.Drawing.Point(308, 2119)
        Me.Devolucao2ClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Devolucao2ClienteTextBox.Name = "Devolucao2ClienteTextBox"
        Me.Devolucao2ClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.Devolucao2ClienteTextBox.TabIndex = 139
        '
        'RepresentacaoClienteTextBox
        '
        Me.RepresentacaoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "RepresentacaoCliente", True))
        Me.RepresentacaoClienteTextBox.Location = New System.Drawing.Point(308, 2149)
        Me.RepresentacaoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RepresentacaoClienteTextBox.Name = "RepresentacaoClienteTextBox"
        Me.RepresentacaoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.RepresentacaoClienteTextBox.TabIndex = 141
        '
        'LiberadoClienteCheckBox
        '
        Me.LiberadoClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "LiberadoCliente", True))
        Me.LiberadoClienteCheckBox.Location = New System.Drawing.Point(308, 2179)
        Me.LiberadoClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LiberadoClienteCheckBox.Name = "LiberadoClienteCheckBox"
        Me.LiberadoClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.LiberadoClienteCheckBox.TabIndex = 143
        Me.LiberadoClienteCheckBox.Text = "CheckBox1"
        Me.LiberadoClienteCheckBox.UseVisualStyleBackColor = True
        '
        'BloqueadoPorAtrazoClienteCheckBox
        '
        Me.BloqueadoPorAtrazoClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "BloqueadoPorAtrazoCliente", True))
        Me.BloqueadoPorAtrazoClienteCheckBox.Location = New System.Drawing.Point(308, 2213)
        Me.BloqueadoPorAtrazoClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BloqueadoPorAtrazoClienteCheckBox.Name = "BloqueadoPorAtrazoClienteCheckBox"
        Me.BloqueadoPorAtrazoClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.BloqueadoPorAtrazoClienteCheckBox.TabIndex = 145
        Me.BloqueadoPorAtrazoClienteCheckBox.Text = "CheckBox1"
        Me.BloqueadoPorAtrazoClienteCheckBox.UseVisualStyleBackColor = True
        '
        'BloqueadoPorAnalizeDeCreditoClienteCheckBox
        '
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "BloqueadoPorAnalizeDeCreditoCliente", True))
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.Location = New System.Drawing.Point(308, 2248)
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.Name = "BloqueadoPorAnalizeDeCreditoClienteCheckBox"
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.TabIndex = 147
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.Text = "CheckBox1"
        Me.BloqueadoPorAnalizeDeCreditoClienteCheckBox.UseVisualStyleBackColor = True
        '
        'BloqueadoPorCriterioDaGerenciaClienteCheckBox
        '
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_CLIENTEBindingSource, "BloqueadoPorCriterioDaGerenciaCliente", True))
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.Location = New System.Drawing.Point(308, 2282)
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.Name = "BloqueadoPorCriterioDaGerenciaClienteCheckBox"
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.Size = New System.Drawing.Size(233, 28)
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.TabIndex = 149
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.Text = "CheckBox1"
        Me.BloqueadoPorCriterioDaGerenciaClienteCheckBox.UseVisualStyleBackColor = True
        '
        'DiasPagMensalClienteTextBox
        '
        Me.DiasPagMensalClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "DiasPagMensalCliente", True))
        Me.DiasPagMensalClienteTextBox.Location = New System.Drawing.Point(308, 2317)
        Me.DiasPagMensalClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DiasPagMensalClienteTextBox.Name = "DiasPagMensalClienteTextBox"
        Me.DiasPagMensalClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.DiasPagMensalClienteTextBox.TabIndex = 151
        '
        'DiasPagVencimentoClienteTextBox
        '
        Me.DiasPagVencimentoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "DiasPagVencimentoCliente", True))
        Me.DiasPagVencimentoClienteTextBox.Location = New System.Drawing.Point(308, 2347)
        Me.DiasPagVencimentoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DiasPagVencimentoClienteTextBox.Name = "DiasPagVencimentoClienteTextBox"
        Me.DiasPagVencimentoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.DiasPagVencimentoClienteTextBox.TabIndex = 153
        '
        'CaminhoDaImagemClienteTextBox
        '
        Me.CaminhoDaImagemClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CaminhoDaImagemCliente", True))
        Me.CaminhoDaImagemClienteTextBox.Location = New System.Drawing.Point(308, 2377)
        Me.CaminhoDaImagemClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CaminhoDaImagemClienteTextBox.Name = "CaminhoDaImagemClienteTextBox"
        Me.CaminhoDaImagemClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.CaminhoDaImagemClienteTextBox.TabIndex = 155
        '
        'ConjugueSocioClienteTextBox
        '
        Me.ConjugueSocioClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ConjugueSocioCliente", True))
        Me.ConjugueSocioClienteTextBox.Location = New System.Drawing.Point(308, 2407)
        Me.ConjugueSocioClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ConjugueSocioClienteTextBox.Name = "ConjugueSocioClienteTextBox"
        Me.ConjugueSocioClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ConjugueSocioClienteTextBox.TabIndex = 157
        '
        'PedidoVendaClienteTextBox
        '
        Me.PedidoVendaClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "PedidoVendaCliente", True))
        Me.PedidoVendaClienteTextBox.Location = New System.Drawing.Point(308, 2437)
        Me.PedidoVendaClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PedidoVendaClienteTextBox.Name = "PedidoVendaClienteTextBox"
        Me.PedidoVendaClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.PedidoVendaClienteTextBox.TabIndex = 159
        '
        'ContratoFichaClienteTextBox
        '
        Me.ContratoFichaClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ContratoFichaCliente", True))
        Me.ContratoFichaClienteTextBox.Location = New System.Drawing.Point(308, 2467)
        Me.ContratoFichaClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ContratoFichaClienteTextBox.Name = "ContratoFichaClienteTextBox"
        Me.ContratoFichaClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ContratoFichaClienteTextBox.TabIndex = 161
        '
        'ValorVencidoClienteTextBox
        '
        Me.ValorVencidoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ValorVencidoCliente", True))
        Me.ValorVencidoClienteTextBox.Location = New System.Drawing.Point(308, 2497)
        Me.ValorVencidoClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ValorVencidoClienteTextBox.Name = "ValorVencidoClienteTextBox"
        Me.ValorVencidoClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.ValorVencidoClienteTextBox.TabIndex = 163
        '
        'MarcClienteTextBox
        '
        Me.MarcClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "MarcCliente", True))
        Me.MarcClienteTextBox.Location = New System.Drawing.Point(308, 2527)
        Me.MarcClienteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MarcClienteTextBox.Name = "MarcClienteTextBox"
        Me.MarcClienteTextBox.Size = New System.Drawing.Size(233, 23)
        Me.MarcClienteTextBox.TabIndex = 165
        '
        'TAB_CLIENTETableAdapter
        '
        Me.TAB_CLIENTETableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA4TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Me.TAB_CLIENTETableAdapter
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
        'TAB_CLIENTEDataGridView
        '
        Me.TAB_CLIENTEDataGridView.AllowUserToAddRows = False
        Me.TAB_CLIENTEDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TAB_CLIENTEDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.TAB_CLIENTEDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_CLIENTEDataGridView.AutoGenerateColumns = False
        Me.TAB_CLIENTEDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CLIENTEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_CLIENTEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.TAB_CLIENTEDataGridView.DataSource = Me.TAB_CLIENTEBindingSource
        Me.TAB_CLIENTEDataGridView.Location = New System.Drawing.Point(0, 216)
        Me.TAB_CLIENTEDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TAB_CLIENTEDataGridView.Name = "TAB_CLIENTEDataGridView"
        Me.TAB_CLIENTEDataGridView.ReadOnly = True
        Me.TAB_CLIENTEDataGridView.Size = New System.Drawing.Size(786, 252)
        Me.TAB_CLIENTEDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleCliente"
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Cont."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CodigoCliente"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeCliente"
        Me.DataGridViewTextBoxColumn3.FillWeight = 500.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 500
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EnderecoCliente"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Endereço"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BairroCliente"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Bairro"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CidadeCliente"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cidade"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "EstadoCliente"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CepCliente"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Cep    Cliente"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(786, 72)
        Me.Panel2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(321, 47)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Consulta de Clientes"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox1.Location = New System.Drawing.Point(12, 133)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(484, 33)
        Me.TextBox1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "&Pesquisa"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(502, 125)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(124, 42)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "&Pesquisa"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(101, 113)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "&Por Código"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(239, 113)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(96, 19)
        Me.CheckBox2.TabIndex = 9
        Me.CheckBox2.Text = "&Por Controle"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(632, 125)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 42)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "&Seleciona"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(149, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Dívida:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "DividaCliente", True))
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(212, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 23)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "0,00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "LimiteCliente", True))
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(69, 182)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 23)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "0,00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(10, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Limite:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "SaldoLimite", True))
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label7.Location = New System.Drawing.Point(433, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 23)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "0,00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label8.Location = New System.Drawing.Point(324, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Saldo Limite:"
        '
        'TabConsultaClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 495)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TAB_CLIENTEDataGridView)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "TabConsultaClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TabConsultaClientes"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CLIENTEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
