Partial Class TabReceber
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NomeClienteLabel As System.Windows.Forms.Label
        Dim ControleClienteLabel As System.Windows.Forms.Label
        Dim CodigoClienteLabel As System.Windows.Forms.Label
        Dim ControleReceberLabel As System.Windows.Forms.Label
        Dim DataEmissaoReceberLabel As System.Windows.Forms.Label
        Dim ClienteReceberLabel As System.Windows.Forms.Label
        Dim NumeroDocReceberLabel As System.Windows.Forms.Label
        Dim ParcelaReceberLabel As System.Windows.Forms.Label
        Dim VencimentoReceberLabel As System.Windows.Forms.Label
        Dim DiasReceberLabel As System.Windows.Forms.Label
        Dim ValorReceberLabel As System.Windows.Forms.Label
        Dim TotalPagoReceberLabel As System.Windows.Forms.Label
        Dim ValorDividaReceberLabel As System.Windows.Forms.Label
        Dim JurosReceberLabel As System.Windows.Forms.Label
        Dim AcrescimoReceberLabel As System.Windows.Forms.Label
        Dim DescontoReceberLabel As System.Windows.Forms.Label
        Dim DescontoPercReceberLabel As System.Windows.Forms.Label
        Dim ValorApagarReceberLabel As System.Windows.Forms.Label
        Dim TipoDocReceberLabel As System.Windows.Forms.Label
        Dim HaverReceberLabel As System.Windows.Forms.Label
        Dim CobrancaReceberLabel As System.Windows.Forms.Label
        Dim DescontoMaxValorReceberLabel As System.Windows.Forms.Label
        Dim DescontoMaxPercReceberLabel As System.Windows.Forms.Label
        Dim VendedorReceberLabel As System.Windows.Forms.Label
        Dim ValorFaturaReceberLabel As System.Windows.Forms.Label
        Dim CaixaReceberLabel As System.Windows.Forms.Label
        Dim UsuarioReceberLabel As System.Windows.Forms.Label
        Dim ComputadorReceberLabel As System.Windows.Forms.Label
        Dim DataPagamentoReceberLabel As System.Windows.Forms.Label
        Dim RecebimentoEmReceberLabel As System.Windows.Forms.Label
        Dim ComissaoReceberLabel As System.Windows.Forms.Label
        Dim StatusReceberLabel As System.Windows.Forms.Label
        Dim DtDeposito1ReceberLabel As System.Windows.Forms.Label
        Dim DtDeposito2ReceberLabel As System.Windows.Forms.Label
        Dim DtCompensaReceberLabel As System.Windows.Forms.Label
        Dim DtDevolucao1ReceberLabel As System.Windows.Forms.Label
        Dim DtDevolucao2ReceberLabel As System.Windows.Forms.Label
        Dim NrGrupoReceberLabel As System.Windows.Forms.Label
        Dim NrCotaReceberLabel As System.Windows.Forms.Label
        Dim ContratoReceberLabel As System.Windows.Forms.Label
        Dim ContaReceberLabel As System.Windows.Forms.Label
        Dim CodBancoReceberLabel As System.Windows.Forms.Label
        Dim BancoReceberLabel As System.Windows.Forms.Label
        Dim AgenciaReceberLabel As System.Windows.Forms.Label
        Dim ContaBancReceberLabel As System.Windows.Forms.Label
        Dim NChequeReceberLabel As System.Windows.Forms.Label
        Dim EmitenteReceberLabel As System.Windows.Forms.Label
        Dim ObsChequeLabel As System.Windows.Forms.Label
        Dim DataCobraReceberLabel As System.Windows.Forms.Label
        Dim TipoCobrancaLabel As System.Windows.Forms.Label
        Dim OrigemReceberLabel As System.Windows.Forms.Label
        Dim DividaReceberLabel As System.Windows.Forms.Label
        Dim PedidoVendaReceberLabel As System.Windows.Forms.Label
        Dim MesesAtrazadosReceberLabel As System.Windows.Forms.Label
        Dim QuitadaLabel As System.Windows.Forms.Label
        Dim ControleClienteReceberLabel As System.Windows.Forms.Label
        Dim CodClienteReceberLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TAB_RECEBERDataGridView = New System.Windows.Forms.DataGridView()
        Me.Quitada = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesesAtrazadosReceber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControleClienteReceber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PedidoVendaReceber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_RECEBERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelValorReceberSelecionado = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelDivida = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelJuros = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelvalorConta = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelvalorVencido = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ControleReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DataEmissaoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ClienteReceberTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroDocReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ParcelaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.VencimentoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DiasReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ValorReceberTextBox = New System.Windows.Forms.TextBox()
        Me.TotalPagoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ValorDividaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.JurosReceberTextBox = New System.Windows.Forms.TextBox()
        Me.AcrescimoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoPercReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ValorApagarReceberTextBox = New System.Windows.Forms.TextBox()
        Me.TipoDocReceberTextBox = New System.Windows.Forms.TextBox()
        Me.HaverReceberTextBox = New System.Windows.Forms.TextBox()
        Me.CobrancaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoMaxValorReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoMaxPercReceberTextBox = New System.Windows.Forms.TextBox()
        Me.VendedorReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ValorFaturaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.CaixaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.UsuarioReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ComputadorReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DataPagamentoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.RecebimentoEmReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ComissaoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.StatusReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DtDeposito1ReceberDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DtDeposito2ReceberDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DtCompensaReceberDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DtDevolucao1ReceberDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DtDevolucao2ReceberDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.NrGrupoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.NrCotaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ContratoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ContaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.CodBancoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.BancoReceberTextBox = New System.Windows.Forms.TextBox()
        Me.AgenciaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ContaBancReceberTextBox = New System.Windows.Forms.TextBox()
        Me.NChequeReceberTextBox = New System.Windows.Forms.TextBox()
        Me.EmitenteReceberTextBox = New System.Windows.Forms.TextBox()
        Me.ObsChequeTextBox = New System.Windows.Forms.TextBox()
        Me.DataCobraReceberTextBox = New System.Windows.Forms.TextBox()
        Me.TipoCobrancaTextBox = New System.Windows.Forms.TextBox()
        Me.OrigemReceberTextBox = New System.Windows.Forms.TextBox()
        Me.DividaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.PedidoVendaReceberTextBox = New System.Windows.Forms.TextBox()
        Me.MesesAtrazadosReceberTextBox = New System.Windows.Forms.TextBox()
        Me.QuitadaCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ControleClienteReceberTextBox = New System.Windows.Forms.TextBox()
        Me.CodClienteReceberTextBox = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBoxHaver = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.QuitadaCheckBox = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CodigoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_CLIENTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.ControleClienteTextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.NomeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ButtonQuitar = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TAB_HAVER_RECDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_HAVER_RECBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_CLIENTEDataGridView = New System.Windows.Forms.DataGridView()
        Me.NomeCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControleClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnderecoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BairroClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CidadeClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CepClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefoneClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefBanClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCadastroClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendedorClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObsClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMailClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumCartaoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValidadeClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGCClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimiteCredClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContatoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InscricaoEstadClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AtividadeClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FisicaClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.JuridicaClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IdentidadeClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CpfClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NascimentoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FiliacaoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfissaoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FantasiaApelidoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UlTvendaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InativoClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RdMensalClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpresaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCobrancaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComplementoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodRegimeTribClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegimeTributarioClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CelularClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodMunicipioClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoPrecoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodPaisClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatriculaConvenioClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDocClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataUltFaturaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimiteClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoLimiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReceberClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecebidasClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VencidasClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltimaVendaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiaPagamentoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoPrazoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaixaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsuarioClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DividaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JurosClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApagarClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecebimentoEmClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmitirReciboClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BancoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AgenciaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NChequeClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmitenteClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepositoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Devolucao1ClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Devolucao2ClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepresentacaoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImagemClienteDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.LiberadoClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DiasPagMensalClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiasPagVencimentoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaminhoDaImagemClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConjugueSocioClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PedidoVendaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContratoFichaClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorVencidoClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarcClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_RECEBERTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_RECEBERTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_CLIENTETableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_CLIENTETableAdapter()
        Me.TAB_HAVER_RECTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_HAVER_RECTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        NomeClienteLabel = New System.Windows.Forms.Label()
        ControleClienteLabel = New System.Windows.Forms.Label()
        CodigoClienteLabel = New System.Windows.Forms.Label()
        ControleReceberLabel = New System.Windows.Forms.Label()
        DataEmissaoReceberLabel = New System.Windows.Forms.Label()
        ClienteReceberLabel = New System.Windows.Forms.Label()
        NumeroDocReceberLabel = New System.Windows.Forms.Label()
        ParcelaReceberLabel = New System.Windows.Forms.Label()
        VencimentoReceberLabel = New System.Windows.Forms.Label()
        DiasReceberLabel = New System.Windows.Forms.Label()
        ValorReceberLabel = New System.Windows.Forms.Label()
        TotalPagoReceberLabel = New System.Windows.Forms.Label()
        ValorDividaReceberLabel = New System.Windows.Forms.Label()
        JurosReceberLabel = New System.Windows.Forms.Label()
        AcrescimoReceberLabel = New System.Windows.Forms.Label()
        DescontoReceberLabel = New System.Windows.Forms.Label()
        DescontoPercReceberLabel = New System.Windows.Forms.Label()
        ValorApagarReceberLabel = New System.Windows.Forms.Label()
        TipoDocReceberLabel = New System.Windows.Forms.Label()
        HaverReceberLabel = New System.Windows.Forms.Label()
        CobrancaReceberLabel = New System.Windows.Forms.Label()
        DescontoMaxValorReceberLabel = New System.Windows.Forms.Label()
        DescontoMaxPercReceberLabel = New System.Windows.Forms.Label()
        VendedorReceberLabel = New System.Windows.Forms.Label()
        ValorFaturaReceberLabel = New System.Windows.Forms.Label()
        CaixaReceberLabel = New System.Windows.Forms.Label()
        UsuarioReceberLabel = New System.Windows.Forms.Label()
        ComputadorReceberLabel = New System.Windows.Forms.Label()
        DataPagamentoReceberLabel = New System.Windows.Forms.Label()
        RecebimentoEmReceberLabel = New System.Windows.Forms.Label()
        ComissaoReceberLabel = New System.Windows.Forms.Label()
        StatusReceberLabel = New System.Windows.Forms.Label()
        DtDeposito1ReceberLabel = New System.Windows.Forms.Label()
        DtDeposito2ReceberLabel = New System.Windows.Forms.Label()
        DtCompensaReceberLabel = New System.Windows.Forms.Label()
        DtDevolucao1ReceberLabel = New System.Windows.Forms.Label()
        DtDevolucao2ReceberLabel = New System.Windows.Forms.Label()
        NrGrupoReceberLabel = New System.Windows.Forms.Label()
        NrCotaReceberLabel = New System.Windows.Forms.Label()
        ContratoReceberLabel = New System.Windows.Forms.Label()
        ContaReceberLabel = New System.Windows.Forms.Label()
        CodBancoReceberLabel = New System.Windows.Forms.Label()
        BancoReceberLabel = New System.Windows.Forms.Label()
        AgenciaReceberLabel = New System.Windows.Forms.Label()
        ContaBancReceberLabel = New System.Windows.Forms.Label()
        NChequeReceberLabel = New System.Windows.Forms.Label()
        EmitenteReceberLabel = New System.Windows.Forms.Label()
        ObsChequeLabel = New System.Windows.Forms.Label()
        DataCobraReceberLabel = New System.Windows.Forms.Label()
        TipoCobrancaLabel = New System.Windows.Forms.Label()
        OrigemReceberLabel = New System.Windows.Forms.Label()
        DividaReceberLabel = New System.Windows.Forms.Label()
        PedidoVendaReceberLabel = New System.Windows.Forms.Label()
        MesesAtrazadosReceberLabel = New System.Windows.Forms.Label()
        QuitadaLabel = New System.Windows.Forms.Label()
        ControleClienteReceberLabel = New System.Windows.Forms.Label()
        CodClienteReceberLabel = New System.Windows.Forms.Label()
        CType(Me.TAB_RECEBERDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_RECEBERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_HAVER_RECDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_HAVER_RECBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_CLIENTEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeClienteLabel
        '
        NomeClienteLabel.AutoSize = True
        NomeClienteLabel.Location = New System.Drawing.Point(445, -1)
        NomeClienteLabel.Name = "NomeClienteLabel"
        NomeClienteLabel.Size = New System.Drawing.Size(86, 15)
        NomeClienteLabel.TabIndex = 1
        NomeClienteLabel.Text = "Nome Cliente:"
        '
        'ControleClienteLabel
        '
        ControleClienteLabel.AutoSize = True
        ControleClienteLabel.Location = New System.Drawing.Point(306, 3)
        ControleClienteLabel.Name = "ControleClienteLabel"
        ControleClienteLabel.Size = New System.Drawing.Size(100, 15)
        ControleClienteLabel.TabIndex = 12
        ControleClienteLabel.Text = "Controle Cliente:"
        '
        'CodigoClienteLabel
        '
        CodigoClienteLabel.AutoSize = True
        CodigoClienteLabel.Location = New System.Drawing.Point(71, 3)
        CodigoClienteLabel.Name = "CodigoClienteLabel"
        CodigoClienteLabel.Size = New System.Drawing.Size(90, 15)
        CodigoClienteLabel.TabIndex = 12
        CodigoClienteLabel.Text = "Codigo Cliente:"
        '
        'ControleReceberLabel
        '
        ControleReceberLabel.AutoSize = True
        ControleReceberLabel.Location = New System.Drawing.Point(8, 17)
        ControleReceberLabel.Name = "ControleReceberLabel"
        ControleReceberLabel.Size = New System.Drawing.Size(108, 15)
        ControleReceberLabel.TabIndex = 0
        ControleReceberLabel.Text = "Controle Receber:"
        '
        'DataEmissaoReceberLabel
        '
        DataEmissaoReceberLabel.AutoSize = True
        DataEmissaoReceberLabel.Location = New System.Drawing.Point(8, 46)
        DataEmissaoReceberLabel.Name = "DataEmissaoReceberLabel"
        DataEmissaoReceberLabel.Size = New System.Drawing.Size(132, 15)
        DataEmissaoReceberLabel.TabIndex = 2
        DataEmissaoReceberLabel.Text = "Data Emissao Receber:"
        '
        'ClienteReceberLabel
        '
        ClienteReceberLabel.AutoSize = True
        ClienteReceberLabel.Location = New System.Drawing.Point(8, 75)
        ClienteReceberLabel.Name = "ClienteReceberLabel"
        ClienteReceberLabel.Size = New System.Drawing.Size(99, 15)
        ClienteReceberLabel.TabIndex = 4
        ClienteReceberLabel.Text = "Cliente Receber:"
        '
        'NumeroDocReceberLabel
        '
        NumeroDocReceberLabel.AutoSize = True
        NumeroDocReceberLabel.Location = New System.Drawing.Point(8, 104)
        NumeroDocReceberLabel.Name = "NumeroDocReceberLabel"
        NumeroDocReceberLabel.Size = New System.Drawing.Size(131, 15)
        NumeroDocReceberLabel.TabIndex = 6
        NumeroDocReceberLabel.Text = "Numero Doc Receber:"
        '
        'ParcelaReceberLabel
        '
        ParcelaReceberLabel.AutoSize = True
        ParcelaReceberLabel.Location = New System.Drawing.Point(8, 133)
        ParcelaReceberLabel.Name = "ParcelaReceberLabel"
        ParcelaReceberLabel.Size = New System.Drawing.Size(100, 15)
        ParcelaReceberLabel.TabIndex = 8
        ParcelaReceberLabel.Text = "Parcela Receber:"
        '
        'VencimentoReceberLabel
        '
        VencimentoReceberLabel.AutoSize = True
        VencimentoReceberLabel.Location = New System.Drawing.Point(8, 162)
        VencimentoReceberLabel.Name = "VencimentoReceberLabel"
        VencimentoReceberLabel.Size = New System.Drawing.Size(127, 15)
        VencimentoReceberLabel.TabIndex = 10
        VencimentoReceberLabel.Text = "Vencimento Receber:"
        '
        'DiasReceberLabel
        '
        DiasReceberLabel.AutoSize = True
        DiasReceberLabel.Location = New System.Drawing.Point(8, 191)
        DiasReceberLabel.Name = "DiasReceberLabel"
        DiasReceberLabel.Size = New System.Drawing.Size(83, 15)
        DiasReceberLabel.TabIndex = 12
        DiasReceberLabel.Text = "Dias Receber:"
        '
        'ValorReceberLabel
        '
        ValorReceberLabel.AutoSize = True
        ValorReceberLabel.Location = New System.Drawing.Point(8, 220)
        ValorReceberLabel.Name = "ValorReceberLabel"
        ValorReceberLabel.Size = New System.Drawing.Size(88, 15)
        ValorReceberLabel.TabIndex = 14
        ValorReceberLabel.Text = "Valor Receber:"
        '
        'TotalPagoReceberLabel
        '
        TotalPagoReceberLabel.AutoSize = True
        TotalPagoReceberLabel.Location = New System.Drawing.Point(8, 249)
        TotalPagoReceberLabel.Name = "TotalPagoReceberLabel"
        TotalPagoReceberLabel.Size = New System.Drawing.Size(117, 15)
        TotalPagoReceberLabel.TabIndex = 16
        TotalPagoReceberLabel.Text = "Total Pago Receber:"
        '
        'ValorDividaReceberLabel
        '
        ValorDividaReceberLabel.AutoSize = True
        ValorDividaReceberLabel.Location = New System.Drawing.Point(8, 278)
        ValorDividaReceberLabel.Name = "ValorDividaReceberLabel"
        ValorDividaReceberLabel.Size = New System.Drawing.Size(126, 15)
        ValorDividaReceberLabel.TabIndex = 18
        ValorDividaReceberLabel.Text = "Valor Divida Receber:"
        '
        'JurosReceberLabel
        '
        JurosReceberLabel.AutoSize = True
        JurosReceberLabel.Location = New System.Drawing.Point(8, 307)
        JurosReceberLabel.Name = "JurosReceberLabel"
        JurosReceberLabel.Size = New System.Drawing.Size(89, 15)
        JurosReceberLabel.TabIndex = 20
        JurosReceberLabel.Text = "Juros Receber:"
        '
        'AcrescimoReceberLabel
        '
        AcrescimoReceberLabel.AutoSize = True
        AcrescimoReceberLabel.Location = New System.Drawing.Point(8, 336)
        AcrescimoReceberLabel.Name = "AcrescimoReceberLabel"
        AcrescimoReceberLabel.Size = New System.Drawing.Size(118, 15)
        AcrescimoReceberLabel.TabIndex = 22
        AcrescimoReceberLabel.Text = "Acrescimo Receber:"
        '
        'DescontoReceberLabel
        '
        DescontoReceberLabel.AutoSize = True
        DescontoReceberLabel.Location = New System.Drawing.Point(8, 365)
        DescontoReceberLabel.Name = "DescontoReceberLabel"
        DescontoReceberLabel.Size = New System.Drawing.Size(113, 15)
        DescontoReceberLabel.TabIndex = 24
        DescontoReceberLabel.Text = "Desconto Receber:"
        '
        'DescontoPercReceberLabel
        '
        DescontoPercReceberLabel.AutoSize = True
        DescontoPercReceberLabel.Location = New System.Drawing.Point(8, 394)
        DescontoPercReceberLabel.Name = "DescontoPercReceberLabel"
        DescontoPercReceberLabel.Size = New System.Drawing.Size(141, 15)
        DescontoPercReceberLabel.TabIndex = 26
        DescontoPercReceberLabel.Text = "Desconto Perc Receber:"
        '
        'ValorApagarReceberLabel
        '
        ValorApagarReceberLabel.AutoSize = True
        ValorApagarReceberLabel.Location = New System.Drawing.Point(8, 423)
        ValorApagarReceberLabel.Name = "ValorApagarReceberLabel"
        ValorApagarReceberLabel.Size = New System.Drawing.Size(130, 15)
        ValorApagarReceberLabel.TabIndex = 28
        ValorApagarReceberLabel.Text = "Valor Apagar Receber:"
        '
        'TipoDocReceberLabel
        '
        TipoDocReceberLabel.AutoSize = True
        TipoDocReceberLabel.Location = New System.Drawing.Point(8, 452)
        TipoDocReceberLabel.Name = "TipoDocReceberLabel"
        TipoDocReceberLabel.Size = New System.Drawing.Size(109, 15)
        TipoDocReceberLabel.TabIndex = 30
        TipoDocReceberLabel.Text = "Tipo Doc Receber:"
        '
        'HaverReceberLabel
        '
        HaverReceberLabel.AutoSize = True
        HaverReceberLabel.Location = New System.Drawing.Point(8, 481)
        HaverReceberLabel.Name = "HaverReceberLabel"
        HaverReceberLabel.Size = New System.Drawing.Size(94, 15)
        HaverReceberLabel.TabIndex = 32
        HaverReceberLabel.Text = "Haver Receber:"
        '
        'CobrancaReceberLabel
        '
        CobrancaReceberLabel.AutoSize = True
        CobrancaReceberLabel.Location = New System.Drawing.Point(8, 510)
        CobrancaReceberLabel.Name = "CobrancaReceberLabel"
        CobrancaReceberLabel.Size = New System.Drawing.Size(111, 15)
        CobrancaReceberLabel.TabIndex = 34
        CobrancaReceberLabel.Text = "Cobranca Receber:"
        '
        'DescontoMaxValorReceberLabel
        '
        DescontoMaxValorReceberLabel.AutoSize = True
        DescontoMaxValorReceberLabel.Location = New System.Drawing.Point(8, 539)
        DescontoMaxValorReceberLabel.Name = "DescontoMaxValorReceberLabel"
        DescontoMaxValorReceberLabel.Size = New System.Drawing.Size(171, 15)
        DescontoMaxValorReceberLabel.TabIndex = 36
        DescontoMaxValorReceberLabel.Text = "Desconto Max Valor Receber:"
        '
        'DescontoMaxPercReceberLabel
        '
        DescontoMaxPercReceberLabel.AutoSize = True
        DescontoMaxPercReceberLabel.Location = New System.Drawing.Point(8, 568)
        DescontoMaxPercReceberLabel.Name = "DescontoMaxPercReceberLabel"
        DescontoMaxPercReceberLabel.Size = New System.Drawing.Size(168, 15)
        DescontoMaxPercReceberLabel.TabIndex = 38
        DescontoMaxPercReceberLabel.Text = "Desconto Max Perc Receber:"
        '
        'VendedorReceberLabel
        '
        VendedorReceberLabel.AutoSize = True
        VendedorReceberLabel.Location = New System.Drawing.Point(8, 597)
        VendedorReceberLabel.Name = "VendedorReceberLabel"
        VendedorReceberLabel.Size = New System.Drawing.Size(114, 15)
        VendedorReceberLabel.TabIndex = 40
        VendedorReceberLabel.Text = "Vendedor Receber:"
        '
        'ValorFaturaReceberLabel
        '
        ValorFaturaReceberLabel.AutoSize = True
        ValorFaturaReceberLabel.Location = New System.Drawing.Point(8, 626)
        ValorFaturaReceberLabel.Name = "ValorFaturaReceberLabel"
        ValorFaturaReceberLabel.Size = New System.Drawing.Size(126, 15)
        ValorFaturaReceberLabel.TabIndex = 42
        ValorFaturaReceberLabel.Text = "Valor Fatura Receber:"
        '
        'CaixaReceberLabel
        '
        CaixaReceberLabel.AutoSize = True
        CaixaReceberLabel.Location = New System.Drawing.Point(8, 655)
        CaixaReceberLabel.Name = "CaixaReceberLabel"
        CaixaReceberLabel.Size = New System.Drawing.Size(89, 15)
        CaixaReceberLabel.TabIndex = 44
        CaixaReceberLabel.Text = "Caixa Receber:"
        '
        'UsuarioReceberLabel
        '
        UsuarioReceberLabel.AutoSize = True
        UsuarioReceberLabel.Location = New System.Drawing.Point(8, 684)
        UsuarioReceberLabel.Name = "UsuarioReceberLabel"
        UsuarioReceberLabel.Size = New System.Drawing.Size(102, 15)
        UsuarioReceberLabel.TabIndex = 46
        UsuarioReceberLabel.Text = "Usuario Receber:"
        '
        'ComputadorReceberLabel
        '
        ComputadorReceberLabel.AutoSize = True
        ComputadorReceberLabel.Location = New System.Drawing.Point(8, 713)
        ComputadorReceberLabel.Name = "ComputadorReceberLabel"
        ComputadorReceberLabel.Size = New System.Drawing.Size(129, 15)
        ComputadorReceberLabel.TabIndex = 48
        ComputadorReceberLabel.Text = "Computador Receber:"
        '
        'DataPagamentoReceberLabel
        '
        DataPagamentoReceberLabel.AutoSize = True
        DataPagamentoReceberLabel.Location = New System.Drawing.Point(8, 742)
        DataPagamentoReceberLabel.Name = "DataPagamentoReceberLabel"
        DataPagamentoReceberLabel.Size = New System.Drawing.Size(152, 15)
        DataPagamentoReceberLabel.TabIndex = 50
        DataPagamentoReceberLabel.Text = "Data Pagamento Receber:"
        '
        'RecebimentoEmReceberLabel
        '
        RecebimentoEmReceberLabel.AutoSize = True
        RecebimentoEmReceberLabel.Location = New System.Drawing.Point(8, 771)
        RecebimentoEmReceberLabel.Name = "RecebimentoEmReceberLabel"
        RecebimentoEmReceberLabel.Size = New System.Drawing.Size(155, 15)
        RecebimentoEmReceberLabel.TabIndex = 52
        RecebimentoEmReceberLabel.Text = "Recebimento Em Receber:"
        '
        'ComissaoReceberLabel
        '
        ComissaoReceberLabel.AutoSize = True
        ComissaoReceberLabel.Location = New System.Drawing.Point(8, 800)
        ComissaoReceberLabel.Name = "ComissaoReceberLabel"
        ComissaoReceberLabel.Size = New System.Drawing.Size(111, 15)
        ComissaoReceberLabel.TabIndex = 54
        ComissaoReceberLabel.Text = "Comissao Receber:"
        '
        'StatusReceberLabel
        '
        StatusReceberLabel.AutoSize = True
        StatusReceberLabel.Location = New System.Drawing.Point(8, 829)
        StatusReceberLabel.Name = "StatusReceberLabel"
        StatusReceberLabel.Size = New System.Drawing.Size(95, 15)
        StatusReceberLabel.TabIndex = 56
        StatusReceberLabel.Text = "Status Receber:"
        '
        'DtDeposito1ReceberLabel
        '
        DtDeposito1ReceberLabel.AutoSize = True
        DtDeposito1ReceberLabel.Location = New System.Drawing.Point(8, 859)
        DtDeposito1ReceberLabel.Name = "DtDeposito1ReceberLabel"
        DtDeposito1ReceberLabel.Size = New System.Drawing.Size(131, 15)
        DtDeposito1ReceberLabel.TabIndex = 58
        DtDeposito1ReceberLabel.Text = "Dt Deposito1Receber:"
        '
        'DtDeposito2ReceberLabel
        '
        DtDeposito2ReceberLabel.AutoSize = True
        DtDeposito2ReceberLabel.Location = New System.Drawing.Point(8, 888)
        DtDeposito2ReceberLabel.Name = "DtDeposito2ReceberLabel"
        DtDeposito2ReceberLabel.Size = New System.Drawing.Size(131, 15)
        DtDeposito2ReceberLabel.TabIndex = 60
        DtDeposito2ReceberLabel.Text = "Dt Deposito2Receber:"
        '
        'DtCompensaReceberLabel
        '
        DtCompensaReceberLabel.AutoSize = True
        DtCompensaReceberLabel.Location = New System.Drawing.Point(8, 917)
        DtCompensaReceberLabel.Name = "DtCompensaReceberLabel"
        DtCompensaReceberLabel.Size = New System.Drawing.Size(134, 15)
        DtCompensaReceberLabel.TabIndex = 62
        DtCompensaReceberLabel.Text = "Dt Compensa Receber:"
        '
        'DtDevolucao1ReceberLabel
        '
        DtDevolucao1ReceberLabel.AutoSize = True
        DtDevolucao1ReceberLabel.Location = New System.Drawing.Point(8, 946)
        DtDevolucao1ReceberLabel.Name = "DtDevolucao1ReceberLabel"
        DtDevolucao1ReceberLabel.Size = New System.Drawing.Size(140, 15)
        DtDevolucao1ReceberLabel.TabIndex = 64
        DtDevolucao1ReceberLabel.Text = "Dt Devolucao1Receber:"
        '
        'DtDevolucao2ReceberLabel
        '
        DtDevolucao2ReceberLabel.AutoSize = True
        DtDevolucao2ReceberLabel.Location = New System.Drawing.Point(8, 975)
        DtDevolucao2ReceberLabel.Name = "DtDevolucao2ReceberLabel"
        DtDevolucao2ReceberLabel.Size = New System.Drawing.Size(140, 15)
        DtDevolucao2ReceberLabel.TabIndex = 66
        DtDevolucao2ReceberLabel.Text = "Dt Devolucao2Receber:"
        '
        'NrGrupoReceberLabel
        '
        NrGrupoReceberLabel.AutoSize = True
        NrGrupoReceberLabel.Location = New System.Drawing.Point(8, 1003)
        NrGrupoReceberLabel.Name = "NrGrupoReceberLabel"
        NrGrupoReceberLabel.Size = New System.Drawing.Size(112, 15)
        NrGrupoReceberLabel.TabIndex = 68
        NrGrupoReceberLabel.Text = "Nr Grupo Receber:"
        '
        'NrCotaReceberLabel
        '
        NrCotaReceberLabel.AutoSize = True
        NrCotaReceberLabel.Location = New System.Drawing.Point(8, 1032)
        NrCotaReceberLabel.Name = "NrCotaReceberLabel"
        NrCotaReceberLabel.Size = New System.Drawing.Size(102, 15)
        NrCotaReceberLabel.TabIndex = 70
        NrCotaReceberLabel.Text = "Nr Cota Receber:"
        '
        'ContratoReceberLabel
        '
        ContratoReceberLabel.AutoSize = True
        ContratoReceberLabel.Location = New System.Drawing.Point(8, 1061)
        ContratoReceberLabel.Name = "ContratoReceberLabel"
        ContratoReceberLabel.Size = New System.Drawing.Size(109, 15)
        ContratoReceberLabel.TabIndex = 72
        ContratoReceberLabel.Text = "Contrato Receber:"
        '
        'ContaReceberLabel
        '
        ContaReceberLabel.AutoSize = True
        ContaReceberLabel.Location = New System.Drawing.Point(8, 1090)
        ContaReceberLabel.Name = "ContaReceberLabel"
        ContaReceberLabel.Size = New System.Drawing.Size(92, 15)
        ContaReceberLabel.TabIndex = 74
        ContaReceberLabel.Text = "Conta Receber:"
        '
        'CodBancoReceberLabel
        '
        CodBancoReceberLabel.AutoSize = True
        CodBancoReceberLabel.Location = New System.Drawing.Point(8, 1119)
        CodBancoReceberLabel.Name = "CodBancoReceberLabel"
        CodBancoReceberLabel.Size = New System.Drawing.Size(118, 15)
        CodBancoReceberLabel.TabIndex = 76
        CodBancoReceberLabel.Text = "Cod Banco Receber:"
        '
        'BancoReceberLabel
        '
        BancoReceberLabel.AutoSize = True
        BancoReceberLabel.Location = New System.Drawing.Point(8, 1148)
        BancoReceberLabel.Name = "BancoReceberLabel"
        BancoReceberLabel.Size = New System.Drawing.Size(94, 15)
        BancoReceberLabel.TabIndex = 78
        BancoReceberLabel.Text = "Banco Receber:"
        '
        'AgenciaReceberLabel
        '
        AgenciaReceberLabel.AutoSize = True
        AgenciaReceberLabel.Location = New System.Drawing.Point(8, 1177)
        AgenciaReceberLabel.Name = "AgenciaReceberLabel"
        AgenciaReceberLabel.Size = New System.Drawing.Size(104, 15)
        AgenciaReceberLabel.TabIndex = 80
        AgenciaReceberLabel.Text = "Agencia Receber:"
        '
        'ContaBancReceberLabel
        '
        ContaBancReceberLabel.AutoSize = True
        ContaBancReceberLabel.Location = New System.Drawing.Point(8, 1206)
        ContaBancReceberLabel.Name = "ContaBancReceberLabel"
        ContaBancReceberLabel.Size = New System.Drawing.Size(122, 15)
        ContaBancReceberLabel.TabIndex = 82
        ContaBancReceberLabel.Text = "Conta Banc Receber:"
        '
        'NChequeReceberLabel
        '
        NChequeReceberLabel.AutoSize = True
        NChequeReceberLabel.Location = New System.Drawing.Point(8, 1235)
        NChequeReceberLabel.Name = "NChequeReceberLabel"
        NChequeReceberLabel.Size = New System.Drawing.Size(112, 15)
        NChequeReceberLabel.TabIndex = 84
        NChequeReceberLabel.Text = "n Cheque Receber:"
        '
        'EmitenteReceberLabel
        '
        EmitenteReceberLabel.AutoSize = True
        EmitenteReceberLabel.Location = New System.Drawing.Point(8, 1264)
        EmitenteReceberLabel.Name = "EmitenteReceberLabel"
        EmitenteReceberLabel.Size = New System.Drawing.Size(111, 15)
        EmitenteReceberLabel.TabIndex = 86
        EmitenteReceberLabel.Text = "Emitente Receber:"
        '
        'ObsChequeLabel
        '
        ObsChequeLabel.AutoSize = True
        ObsChequeLabel.Location = New System.Drawing.Point(8, 1293)
        ObsChequeLabel.Name = "ObsChequeLabel"
        ObsChequeLabel.Size = New System.Drawing.Size(76, 15)
        ObsChequeLabel.TabIndex = 88
        ObsChequeLabel.Text = "Obs Cheque:"
        '
        'DataCobraReceberLabel
        '
        DataCobraReceberLabel.AutoSize = True
        DataCobraReceberLabel.Location = New System.Drawing.Point(8, 1322)
        DataCobraReceberLabel.Name = "DataCobraReceberLabel"
        DataCobraReceberLabel.Size = New System.Drawing.Size(121, 15)
        DataCobraReceberLabel.TabIndex = 90
        DataCobraReceberLabel.Text = "Data Cobra Receber:"
        '
        'TipoCobrancaLabel
        '
        TipoCobrancaLabel.AutoSize = True
        TipoCobrancaLabel.Location = New System.Drawing.Point(8, 1351)
        TipoCobrancaLabel.Name = "TipoCobrancaLabel"
        TipoCobrancaLabel.Size = New System.Drawing.Size(88, 15)
        TipoCobrancaLabel.TabIndex = 92
        TipoCobrancaLabel.Text = "Tipo Cobranca:"
        '
        'OrigemReceberLabel
        '
        OrigemReceberLabel.AutoSize = True
        OrigemReceberLabel.Location = New System.Drawing.Point(8, 1380)
        OrigemReceberLabel.Name = "OrigemReceberLabel"
        OrigemReceberLabel.Size = New System.Drawing.Size(102, 15)
        OrigemReceberLabel.TabIndex = 94
        OrigemReceberLabel.Text = "Origem Receber:"
        '
        'DividaReceberLabel
        '
        DividaReceberLabel.AutoSize = True
        DividaReceberLabel.Location = New System.Drawing.Point(8, 1409)
        DividaReceberLabel.Name = "DividaReceberLabel"
        DividaReceberLabel.Size = New System.Drawing.Size(95, 15)
        DividaReceberLabel.TabIndex = 96
        DividaReceberLabel.Text = "Divida Receber:"
        '
        'PedidoVendaReceberLabel
        '
        PedidoVendaReceberLabel.AutoSize = True
        PedidoVendaReceberLabel.Location = New System.Drawing.Point(8, 1438)
        PedidoVendaReceberLabel.Name = "PedidoVendaReceberLabel"
        PedidoVendaReceberLabel.Size = New System.Drawing.Size(135, 15)
        PedidoVendaReceberLabel.TabIndex = 98
        PedidoVendaReceberLabel.Text = "Pedido Venda Receber:"
        '
        'MesesAtrazadosReceberLabel
        '
        MesesAtrazadosReceberLabel.AutoSize = True
        MesesAtrazadosReceberLabel.Location = New System.Drawing.Point(8, 1467)
        MesesAtrazadosReceberLabel.Name = "MesesAtrazadosReceberLabel"
        MesesAtrazadosReceberLabel.Size = New System.Drawing.Size(153, 15)
        MesesAtrazadosReceberLabel.TabIndex = 100
        MesesAtrazadosReceberLabel.Text = "Meses Atrazados Receber:"
        '
        'QuitadaLabel
        '
        QuitadaLabel.AutoSize = True
        QuitadaLabel.Location = New System.Drawing.Point(8, 1498)
        QuitadaLabel.Name = "QuitadaLabel"
        QuitadaLabel.Size = New System.Drawing.Size(53, 15)
        QuitadaLabel.TabIndex = 102
        QuitadaLabel.Text = "Quitada:"
        '
        'ControleClienteReceberLabel
        '
        ControleClienteReceberLabel.AutoSize = True
        ControleClienteReceberLabel.Location = New System.Drawing.Point(8, 1526)
        ControleClienteReceberLabel.Name = "ControleClienteReceberLabel"
        ControleClienteReceberLabel.Size = New System.Drawing.Size(150, 15)
        ControleClienteReceberLabel.TabIndex = 104
        ControleClienteReceberLabel.Text = "Controle Cliente Receber:"
        '
        'CodClienteReceberLabel
        '
        CodClienteReceberLabel.AutoSize = True
        CodClienteReceberLabel.Location = New System.Drawing.Point(8, 1555)
        CodClienteReceberLabel.Name = "CodClienteReceberLabel"
        CodClienteReceberLabel.Size = New System.Drawing.Size(123, 15)
        CodClienteReceberLabel.TabIndex = 106
        CodClienteReceberLabel.Text = "Cod Cliente Receber:"
        '
        'TAB_RECEBERDataGridView
        '
        Me.TAB_RECEBERDataGridView.AllowUserToAddRows = False
        Me.TAB_RECEBERDataGridView.AllowUserToDeleteRows = False
        Me.TAB_RECEBERDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_RECEBERDataGridView.AutoGenerateColumns = False
        Me.TAB_RECEBERDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.TAB_RECEBERDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_RECEBERDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Quitada, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn1, Me.MesesAtrazadosReceber, Me.DataGridViewTextBoxColumn29, Me.ControleClienteReceber, Me.PedidoVendaReceber})
        Me.TAB_RECEBERDataGridView.DataSource = Me.TAB_RECEBERBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TAB_RECEBERDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.TAB_RECEBERDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TAB_RECEBERDataGridView.Location = New System.Drawing.Point(2, 188)
        Me.TAB_RECEBERDataGridView.Name = "TAB_RECEBERDataGridView"
        Me.TAB_RECEBERDataGridView.ReadOnly = True
        Me.TAB_RECEBERDataGridView.Size = New System.Drawing.Size(1020, 305)
        Me.TAB_RECEBERDataGridView.TabIndex = 1
        '
        'Quitada
        '
        Me.Quitada.DataPropertyName = "Quitada"
        Me.Quitada.FillWeight = 35.0!
        Me.Quitada.HeaderText = ""
        Me.Quitada.Name = "Quitada"
        Me.Quitada.ReadOnly = True
        Me.Quitada.Width = 35
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DataEmissaoReceber"
        Me.DataGridViewTextBoxColumn2.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Emissão"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ClienteReceber"
        Me.DataGridViewTextBoxColumn3.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cliente"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 400
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "NumeroDocReceber"
        Me.DataGridViewTextBoxColumn4.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nr/Doc"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ParcelaReceber"
        Me.DataGridViewTextBoxColumn5.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Parc"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "VencimentoReceber"
        Me.DataGridViewTextBoxColumn6.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Vencimento"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 75
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DiasReceber"
        Me.DataGridViewTextBoxColumn7.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Dias"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ValorReceber"
        DataGridViewCellStyle1.Format = "c2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn8.HeaderText = "Valor Parcela"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TotalPagoReceber"
        DataGridViewCellStyle2.Format = "c2"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn9.HeaderText = "Haver Pago"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ValorDividaReceber"
        DataGridViewCellStyle3.Format = "c2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn10.HeaderText = "Valor Divida"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "JurosReceber"
        DataGridViewCellStyle4.Format = "c2"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn11.HeaderText = "Juros"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "AcrescimoReceber"
        DataGridViewCellStyle5.Format = "c2"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn12.HeaderText = "Acréscimo"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DescontoReceber"
        DataGridViewCellStyle6.Format = "c2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn13.HeaderText = "Desconto"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DescontoPercReceber"
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn14.HeaderText = "Desconto%"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ValorApagarReceber"
        DataGridViewCellStyle8.Format = "c2"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn15.HeaderText = "Valor Receber"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "TipoDocReceber"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Tipo Doc."
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "HaverReceber"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Haver"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CobrancaReceber"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Cobranca"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "DescontoMaxValorReceber"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Desconto Máx."
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "DescontoMaxPercReceber"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Desconto Máx%"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "VendedorReceber"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Vendedor"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ValorFaturaReceber"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Valor Fatura"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "CaixaReceber"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Caixa"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "UsuarioReceber"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Usuario"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ComputadorReceber"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Computador"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "DataPagamentoReceber"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Data Pagamento"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "RecebimentoEmReceber"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Recebimento"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ComissaoReceber"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Comissao"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "ContratoReceber"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Contrato Ficha"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "DataCobraReceber"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Data Cobrança"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "TipoCobranca"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Tipo Cobranca"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "CodClienteReceber"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Cod. Cliente"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleReceber"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MesesAtrazadosReceber
        '
        Me.MesesAtrazadosReceber.DataPropertyName = "MesesAtrazadosReceber"
        DataGridViewCellStyle9.Format = "N1"
        DataGridViewCellStyle9.NullValue = "0"
        Me.MesesAtrazadosReceber.DefaultCellStyle = DataGridViewCellStyle9
        Me.MesesAtrazadosReceber.HeaderText = "Meses Atrazados"
        Me.MesesAtrazadosReceber.Name = "MesesAtrazadosReceber"
        Me.MesesAtrazadosReceber.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "StatusReceber"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'ControleClienteReceber
        '
        Me.ControleClienteReceber.DataPropertyName = "ControleClienteReceber"
        Me.ControleClienteReceber.HeaderText = "Controle Cliente"
        Me.ControleClienteReceber.Name = "ControleClienteReceber"
        Me.ControleClienteReceber.ReadOnly = True
        '
        'PedidoVendaReceber
        '
        Me.PedidoVendaReceber.DataPropertyName = "PedidoVendaReceber"
        Me.PedidoVendaReceber.FillWeight = 50.0!
        Me.PedidoVendaReceber.HeaderText = "Pedido Venda"
        Me.PedidoVendaReceber.Name = "PedidoVendaReceber"
        Me.PedidoVendaReceber.ReadOnly = True
        Me.PedidoVendaReceber.Width = 50
        '
        'TAB_RECEBERBindingSource
        '
        Me.TAB_RECEBERBindingSource.DataMember = "TAB_RECEBER"
        Me.TAB_RECEBERBindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Pesquisar"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(12, 124)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(846, 23)
        Me.TextBox1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(1, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1021, 65)
        Me.Panel1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label2.Location = New System.Drawing.Point(3, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(402, 37)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Baixa de Titulos  Contas a Receber"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "&ARQUIVO"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.LabelValorReceberSelecionado)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.LabelDivida)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.LabelJuros)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.LabelvalorConta)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.LabelvalorVencido)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 579)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1020, 74)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "&Informações da Conta"
        '
        'LabelValorReceberSelecionado
        '
        Me.LabelValorReceberSelecionado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelValorReceberSelecionado.AutoSize = True
        Me.LabelValorReceberSelecionado.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValorReceberSelecionado.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelValorReceberSelecionado.Location = New System.Drawing.Point(844, 19)
        Me.LabelValorReceberSelecionado.Name = "LabelValorReceberSelecionado"
        Me.LabelValorReceberSelecionado.Size = New System.Drawing.Size(78, 45)
        Me.LabelValorReceberSelecionado.TabIndex = 17
        Me.LabelValorReceberSelecionado.Text = "0,00"
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label13.Location = New System.Drawing.Point(614, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(224, 25)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "&Valor Receber Selecionado"
        '
        'LabelDivida
        '
        Me.LabelDivida.AutoSize = True
        Me.LabelDivida.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDivida.ForeColor = System.Drawing.Color.Green
        Me.LabelDivida.Location = New System.Drawing.Point(308, 43)
        Me.LabelDivida.Name = "LabelDivida"
        Me.LabelDivida.Size = New System.Drawing.Size(46, 25)
        Me.LabelDivida.TabIndex = 15
        Me.LabelDivida.Text = "0,00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(308, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 25)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "&Divida"
        '
        'LabelJuros
        '
        Me.LabelJuros.AutoSize = True
        Me.LabelJuros.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJuros.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelJuros.Location = New System.Drawing.Point(239, 43)
        Me.LabelJuros.Name = "LabelJuros"
        Me.LabelJuros.Size = New System.Drawing.Size(46, 25)
        Me.LabelJuros.TabIndex = 13
        Me.LabelJuros.Text = "0,00"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(239, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 25)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "&Juros"
        '
        'LabelvalorConta
        '
        Me.LabelvalorConta.AutoSize = True
        Me.LabelvalorConta.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelvalorConta.ForeColor = System.Drawing.Color.Black
        Me.LabelvalorConta.Location = New System.Drawing.Point(4, 44)
        Me.LabelvalorConta.Name = "LabelvalorConta"
        Me.LabelvalorConta.Size = New System.Drawing.Size(46, 25)
        Me.LabelvalorConta.TabIndex = 11
        Me.LabelvalorConta.Text = "0,00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(4, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 25)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "&Valor Conta"
        '
        'LabelvalorVencido
        '
        Me.LabelvalorVencido.AutoSize = True
        Me.LabelvalorVencido.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelvalorVencido.ForeColor = System.Drawing.Color.Red
        Me.LabelvalorVencido.Location = New System.Drawing.Point(114, 44)
        Me.LabelvalorVencido.Name = "LabelvalorVencido"
        Me.LabelvalorVencido.Size = New System.Drawing.Size(46, 25)
        Me.LabelvalorVencido.TabIndex = 9
        Me.LabelvalorVencido.Text = "0,00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(114, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 25)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "&Valor Vencido"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(86, 152)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 29)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "&Seleciona"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 658)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1024, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.TextBoxHaver)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.QuitadaCheckBox)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(CodigoClienteLabel)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(ControleClienteLabel)
        Me.Panel2.Controls.Add(Me.CodigoClienteTextBox)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Controls.Add(Me.ControleClienteTextBox)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Controls.Add(NomeClienteLabel)
        Me.Panel2.Controls.Add(Me.NomeClienteTextBox)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.ButtonQuitar)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.ForeColor = System.Drawing.Color.DarkGray
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 680)
        Me.Panel2.TabIndex = 10
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(123, 528)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(111, 29)
        Me.Button9.TabIndex = 20
        Me.Button9.Text = "&Cancelar Haver"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(ControleReceberLabel)
        Me.Panel3.Controls.Add(Me.ControleReceberTextBox)
        Me.Panel3.Controls.Add(DataEmissaoReceberLabel)
        Me.Panel3.Controls.Add(Me.DataEmissaoReceberTextBox)
        Me.Panel3.Controls.Add(ClienteReceberLabel)
        Me.Panel3.Controls.Add(Me.ClienteReceberTextBox)
        Me.Panel3.Controls.Add(NumeroDocReceberLabel)
        Me.Panel3.Controls.Add(Me.NumeroDocReceberTextBox)
        Me.Panel3.Controls.Add(ParcelaReceberLabel)
        Me.Panel3.Controls.Add(Me.ParcelaReceberTextBox)
        Me.Panel3.Controls.Add(VencimentoReceberLabel)
        Me.Panel3.Controls.Add(Me.VencimentoReceberTextBox)
        Me.Panel3.Controls.Add(DiasReceberLabel)
        Me.Panel3.Controls.Add(Me.DiasReceberTextBox)
        Me.Panel3.Controls.Add(ValorReceberLabel)
        Me.Panel3.Controls.Add(Me.ValorReceberTextBox)
        Me.Panel3.Controls.Add(TotalPagoReceberLabel)
        Me.Panel3.Controls.Add(Me.TotalPagoReceberTextBox)
        Me.Panel3.Controls.Add(ValorDividaReceberLabel)
        Me.Panel3.Controls.Add(Me.ValorDividaReceberTextBox)
        Me.Panel3.Controls.Add(JurosReceberLabel)
        Me.Panel3.Controls.Add(Me.JurosReceberTextBox)
        Me.Panel3.Controls.Add(AcrescimoReceberLabel)
        Me.Panel3.Controls.Add(Me.AcrescimoReceberTextBox)
        Me.Panel3.Controls.Add(DescontoReceberLabel)
        Me.Panel3.Controls.Add(Me.DescontoReceberTextBox)
        Me.Panel3.Controls.Add(DescontoPercReceberLabel)
        Me.Panel3.Controls.Add(Me.DescontoPercReceberTextBox)
        Me.Panel3.Controls.Add(ValorApagarReceberLabel)
        Me.Panel3.Controls.Add(Me.ValorApagarReceberTextBox)
        Me.Panel3.Controls.Add(TipoDocReceberLabel)
        Me.Panel3.Controls.Add(Me.TipoDocReceberTextBox)
        Me.Panel3.Controls.Add(HaverReceberLabel)
        Me.Panel3.Controls.Add(Me.HaverReceberTextBox)
        Me.Panel3.Controls.Add(CobrancaReceberLabel)
        Me.Panel3.Controls.Add(Me.CobrancaReceberTextBox)
        Me.Panel3.Controls.Add(DescontoMaxValorReceberLabel)
        Me.Panel3.Controls.Add(Me.DescontoMaxValorReceberTextBox)
        Me.Panel3.Controls.Add(DescontoMaxPercReceberLabel)
        Me.Panel3.Controls.Add(Me.DescontoMaxPercReceberTextBox)
        Me.Panel3.Controls.Add(VendedorReceberLabel)
        Me.Panel3.Controls.Add(Me.VendedorReceberTextBox)
        Me.Panel3.Controls.Add(ValorFaturaReceberLabel)
        Me.Panel3.Controls.Add(Me.ValorFaturaReceberTextBox)
        Me.Panel3.Controls.Add(CaixaReceberLabel)
        Me.Panel3.Controls.Add(Me.CaixaReceberTextBox)
        Me.Panel3.Controls.Add(UsuarioReceberLabel)
        Me.Panel3.Controls.Add(Me.UsuarioReceberTextBox)
        Me.Panel3.Controls.Add(ComputadorReceberLabel)
        Me.Panel3.Controls.Add(Me.ComputadorReceberTextBox)
        Me.Panel3.Controls.Add(DataPagamentoReceberLabel)
        Me.Panel3.Controls.Add(Me.DataPagamentoReceberTextBox)
        Me.Panel3.Controls.Add(RecebimentoEmReceberLabel)
        Me.Panel3.Controls.Add(Me.RecebimentoEmReceberTextBox)
        Me.Panel3.Controls.Add(ComissaoReceberLabel)
        Me.Panel3.Controls.Add(Me.ComissaoReceberTextBox)
        Me.Panel3.Controls.Add(StatusReceberLabel)
        Me.Panel3.Controls.Add(Me.StatusReceberTextBox)
        Me.Panel3.Controls.Add(DtDeposito1ReceberLabel)
        Me.Panel3.Controls.Add(Me.DtDeposito1ReceberDateTimePicker)
        Me.Panel3.Controls.Add(DtDeposito2ReceberLabel)
        Me.Panel3.Controls.Add(Me.DtDeposito2ReceberDateTimePicker)
        Me.Panel3.Controls.Add(DtCompensaReceberLabel)
        Me.Panel3.Controls.Add(Me.DtCompensaReceberDateTimePicker)
        Me.Panel3.Controls.Add(DtDevolucao1ReceberLabel)
        Me.Panel3.Controls.Add(Me.DtDevolucao1ReceberDateTimePicker)
        Me.Panel3.Controls.Add(DtDevolucao2ReceberLabel)
        Me.Panel3.Controls.Add(Me.DtDevolucao2ReceberDateTimePicker)
        Me.Panel3.Controls.Add(NrGrupoReceberLabel)
        Me.Panel3.Controls.Add(Me.NrGrupoReceberTextBox)
        Me.Panel3.Controls.Add(NrCotaReceberLabel)
        Me.Panel3.Controls.Add(Me.NrCotaReceberTextBox)
        Me.Panel3.Controls.Add(ContratoReceberLabel)
        Me.Panel3.Controls.Add(Me.ContratoReceberTextBox)
        Me.Panel3.Controls.Add(ContaReceberLabel)
        Me.Panel3.Controls.Add(Me.ContaReceberTextBox)
        Me.Panel3.Controls.Add(CodBancoReceberLabel)
        Me.Panel3.Controls.Add(Me.CodBancoReceberTextBox)
        Me.Panel3.Controls.Add(BancoReceberLabel)
        Me.Panel3.Controls.Add(Me.BancoReceberTextBox)
        Me.Panel3.Controls.Add(AgenciaReceberLabel)
        Me.Panel3.Controls.Add(Me.AgenciaReceberTextBox)
        Me.Panel3.Controls.Add(ContaBancReceberLabel)
        Me.Panel3.Controls.Add(Me.ContaBancReceberTextBox)
        Me.Panel3.Controls.Add(NChequeReceberLabel)
        Me.Panel3.Controls.Add(Me.NChequeReceberTextBox)
        Me.Panel3.Controls.Add(EmitenteReceberLabel)
        Me.Panel3.Controls.Add(Me.EmitenteReceberTextBox)
        Me.Panel3.Controls.Add(ObsChequeLabel)
        Me.Panel3.Controls.Add(Me.ObsChequeTextBox)
        Me.Panel3.Controls.Add(DataCobraReceberLabel)
        Me.Panel3.Controls.Add(Me.DataCobraReceberTextBox)
        Me.Panel3.Controls.Add(TipoCobrancaLabel)
        Me.Panel3.Controls.Add(Me.TipoCobrancaTextBox)
        Me.Panel3.Controls.Add(OrigemReceberLabel)
        Me.Panel3.Controls.Add(Me.OrigemReceberTextBox)
        Me.Panel3.Controls.Add(DividaReceberLabel)
        Me.Panel3.Controls.Add(Me.DividaReceberTextBox)
        Me.Panel3.Controls.Add(PedidoVendaReceberLabel)
        Me.Panel3.Controls.Add(Me.PedidoVendaReceberTextBox)
        Me.Panel3.Controls.Add(MesesAtrazadosReceberLabel)
        Me.Panel3.Controls.Add(Me.MesesAtrazadosReceberTextBox)
        Me.Panel3.Controls.Add(QuitadaLabel)
        Me.Panel3.Controls.Add(Me.QuitadaCheckBox1)
        Me.Panel3.Controls.Add(ControleClienteReceberLabel)
        Me.Panel3.Controls.Add(Me.ControleClienteReceberTextBox)
        Me.Panel3.Controls.Add(CodClienteReceberLabel)
        Me.Panel3.Controls.Add(Me.CodClienteReceberTextBox)
        Me.Panel3.Location = New System.Drawing.Point(468, 498)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(75, 10)
        Me.Panel3.TabIndex = 21
        '
        'ControleReceberTextBox
        '
        Me.ControleReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ControleReceber", True))
        Me.ControleReceberTextBox.Location = New System.Drawing.Point(185, 14)
        Me.ControleReceberTextBox.Name = "ControleReceberTextBox"
        Me.ControleReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ControleReceberTextBox.TabIndex = 1
        '
        'DataEmissaoReceberTextBox
        '
        Me.DataEmissaoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DataEmissaoReceber", True))
        Me.DataEmissaoReceberTextBox.Location = New System.Drawing.Point(185, 43)
        Me.DataEmissaoReceberTextBox.Name = "DataEmissaoReceberTextBox"
        Me.DataEmissaoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DataEmissaoReceberTextBox.TabIndex = 3
        '
        'ClienteReceberTextBox
        '
        Me.ClienteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ClienteReceber", True))
        Me.ClienteReceberTextBox.Location = New System.Drawing.Point(185, 72)
        Me.ClienteReceberTextBox.Name = "ClienteReceberTextBox"
        Me.ClienteReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ClienteReceberTextBox.TabIndex = 5
        '
        'NumeroDocReceberTextBox
        '
        Me.NumeroDocReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "NumeroDocReceber", True))
        Me.NumeroDocReceberTextBox.Location = New System.Drawing.Point(185, 101)
        Me.NumeroDocReceberTextBox.Name = "NumeroDocReceberTextBox"
        Me.NumeroDocReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NumeroDocReceberTextBox.TabIndex = 7
        '
        'ParcelaReceberTextBox
        '
        Me.ParcelaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ParcelaReceber", True))
        Me.ParcelaReceberTextBox.Location = New System.Drawing.Point(185, 130)
        Me.ParcelaReceberTextBox.Name = "ParcelaReceberTextBox"
        Me.ParcelaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ParcelaReceberTextBox.TabIndex = 9
        '
        'VencimentoReceberTextBox
        '
        Me.VencimentoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "VencimentoReceber", True))
        Me.VencimentoReceberTextBox.Location = New System.Drawing.Point(185, 159)
        Me.VencimentoReceberTextBox.Name = "VencimentoReceberTextBox"
        Me.VencimentoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.VencimentoReceberTextBox.TabIndex = 11
        '
        'DiasReceberTextBox
        '
        Me.DiasReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DiasReceber", True))
        Me.DiasReceberTextBox.Location = New System.Drawing.Point(185, 188)
        Me.DiasReceberTextBox.Name = "DiasReceberTextBox"
        Me.DiasReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DiasReceberTextBox.TabIndex = 13
        '
        'ValorReceberTextBox
        '
        Me.ValorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorReceber", True))
        Me.ValorReceberTextBox.Location = New System.Drawing.Point(185, 217)
        Me.ValorReceberTextBox.Name = "ValorReceberTextBox"
        Me.ValorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorReceberTextBox.TabIndex = 15
        '
        'TotalPagoReceberTextBox
        '
        Me.TotalPagoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "TotalPagoReceber", True))
        Me.TotalPagoReceberTextBox.Location = New System.Drawing.Point(185, 246)
        Me.TotalPagoReceberTextBox.Name = "TotalPagoReceberTextBox"
        Me.TotalPagoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TotalPagoReceberTextBox.TabIndex = 17
        '
        'ValorDividaReceberTextBox
        '
        Me.ValorDividaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorDividaReceber", True))
        Me.ValorDividaReceberTextBox.Location = New System.Drawing.Point(185, 275)
        Me.ValorDividaReceberTextBox.Name = "ValorDividaReceberTextBox"
        Me.ValorDividaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorDividaReceberTextBox.TabIndex = 19
        '
        'JurosReceberTextBox
        '
        Me.JurosReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "JurosReceber", True))
        Me.JurosReceberTextBox.Location = New System.Drawing.Point(185, 304)
        Me.JurosReceberTextBox.Name = "JurosReceberTextBox"
        Me.JurosReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.JurosReceberTextBox.TabIndex = 21
        '
        'AcrescimoReceberTextBox
        '
        Me.AcrescimoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "AcrescimoReceber", True))
        Me.AcrescimoReceberTextBox.Location = New System.Drawing.Point(185, 333)
        Me.AcrescimoReceberTextBox.Name = "AcrescimoReceberTextBox"
        Me.AcrescimoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.AcrescimoReceberTextBox.TabIndex = 23
        '
        'DescontoReceberTextBox
        '
        Me.DescontoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoReceber", True))
        Me.DescontoReceberTextBox.Location = New System.Drawing.Point(185, 362)
        Me.DescontoReceberTextBox.Name = "DescontoReceberTextBox"
        Me.DescontoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoReceberTextBox.TabIndex = 25
        '
        'DescontoPercReceberTextBox
        '
        Me.DescontoPercReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoPercReceber", True))
        Me.DescontoPercReceberTextBox.Location = New System.Drawing.Point(185, 391)
        Me.DescontoPercReceberTextBox.Name = "DescontoPercReceberTextBox"
        Me.DescontoPercReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoPercReceberTextBox.TabIndex = 27
        '
        'ValorApagarReceberTextBox
        '
        Me.ValorApagarReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorApagarReceber", True))
        Me.ValorApagarReceberTextBox.Location = New System.Drawing.Point(185, 420)
        Me.ValorApagarReceberTextBox.Name = "ValorApagarReceberTextBox"
        Me.ValorApagarReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorApagarReceberTextBox.TabIndex = 29
        '
        'TipoDocReceberTextBox
        '
        Me.TipoDocReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "TipoDocReceber", True))
        Me.TipoDocReceberTextBox.Location = New System.Drawing.Point(185, 449)
        Me.TipoDocReceberTextBox.Name = "TipoDocReceberTextBox"
        Me.TipoDocReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TipoDocReceberTextBox.TabIndex = 31
        '
        'HaverReceberTextBox
        '
        Me.HaverReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "HaverReceber", True))
        Me.HaverReceberTextBox.Location = New System.Drawing.Point(185, 478)
        Me.HaverReceberTextBox.Name = "HaverReceberTextBox"
        Me.HaverReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.HaverReceberTextBox.TabIndex = 33
        '
        'CobrancaReceberTextBox
        '
        Me.CobrancaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CobrancaReceber", True))
        Me.CobrancaReceberTextBox.Location = New System.Drawing.Point(185, 507)
        Me.CobrancaReceberTextBox.Name = "CobrancaReceberTextBox"
        Me.CobrancaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CobrancaReceberTextBox.TabIndex = 35
        '
        'DescontoMaxValorReceberTextBox
        '
        Me.DescontoMaxValorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoMaxValorReceber", True))
        Me.DescontoMaxValorReceberTextBox.Location = New System.Drawing.Point(185, 536)
        Me.DescontoMaxValorReceberTextBox.Name = "DescontoMaxValorReceberTextBox"
        Me.DescontoMaxValorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoMaxValorReceberTextBox.TabIndex = 37
        '
        'DescontoMaxPercReceberTextBox
        '
        Me.DescontoMaxPercReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DescontoMaxPercReceber", True))
        Me.DescontoMaxPercReceberTextBox.Location = New System.Drawing.Point(185, 565)
        Me.DescontoMaxPercReceberTextBox.Name = "DescontoMaxPercReceberTextBox"
        Me.DescontoMaxPercReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoMaxPercReceberTextBox.TabIndex = 39
        '
        'VendedorReceberTextBox
        '
        Me.VendedorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "VendedorReceber", True))
        Me.VendedorReceberTextBox.Location = New System.Drawing.Point(185, 594)
        Me.VendedorReceberTextBox.Name = "VendedorReceberTextBox"
        Me.VendedorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.VendedorReceberTextBox.TabIndex = 41
        '
        'ValorFaturaReceberTextBox
        '
        Me.ValorFaturaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ValorFaturaReceber", True))
        Me.ValorFaturaReceberTextBox.Location = New System.Drawing.Point(185, 623)
        Me.ValorFaturaReceberTextBox.Name = "ValorFaturaReceberTextBox"
        Me.ValorFaturaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorFaturaReceberTextBox.TabIndex = 43
        '
        'CaixaReceberTextBox
        '
        Me.CaixaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CaixaReceber", True))
        Me.CaixaReceberTextBox.Location = New System.Drawing.Point(185, 652)
        Me.CaixaReceberTextBox.Name = "CaixaReceberTextBox"
        Me.CaixaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CaixaReceberTextBox.TabIndex = 45
        '
        'UsuarioReceberTextBox
        '
        Me.UsuarioReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "UsuarioReceber", True))
        Me.UsuarioReceberTextBox.Location = New System.Drawing.Point(185, 681)
        Me.UsuarioReceberTextBox.Name = "UsuarioReceberTextBox"
        Me.UsuarioReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.UsuarioReceberTextBox.TabIndex = 47
        '
        'ComputadorReceberTextBox
        '
        Me.ComputadorReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ComputadorReceber", True))
        Me.ComputadorReceberTextBox.Location = New System.Drawing.Point(185, 710)
        Me.ComputadorReceberTextBox.Name = "ComputadorReceberTextBox"
        Me.ComputadorReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ComputadorReceberTextBox.TabIndex = 49
        '
        'DataPagamentoReceberTextBox
        '
        Me.DataPagamentoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DataPagamentoReceber", True))
        Me.DataPagamentoReceberTextBox.Location = New System.Drawing.Point(185, 739)
        Me.DataPagamentoReceberTextBox.Name = "DataPagamentoReceberTextBox"
        Me.DataPagamentoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DataPagamentoReceberTextBox.TabIndex = 51
        '
        'RecebimentoEmReceberTextBox
        '
        Me.RecebimentoEmReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "RecebimentoEmReceber", True))
        Me.RecebimentoEmReceberTextBox.Location = New System.Drawing.Point(185, 768)
        Me.RecebimentoEmReceberTextBox.Name = "RecebimentoEmReceberTextBox"
        Me.RecebimentoEmReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.RecebimentoEmReceberTextBox.TabIndex = 53
        '
        'ComissaoReceberTextBox
        '
        Me.ComissaoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ComissaoReceber", True))
        Me.ComissaoReceberTextBox.Location = New System.Drawing.Point(185, 797)
        Me.ComissaoReceberTextBox.Name = "ComissaoReceberTextBox"
        Me.ComissaoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ComissaoReceberTextBox.TabIndex = 55
        '
        'StatusReceberTextBox
        '
        Me.StatusReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "StatusReceber", True))
        Me.StatusReceberTextBox.Location = New System.Drawing.Point(185, 826)
        Me.StatusReceberTextBox.Name = "StatusReceberTextBox"
        Me.StatusReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.StatusReceberTextBox.TabIndex = 57
        '
        'DtDeposito1ReceberDateTimePicker
        '
        Me.DtDeposito1ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDeposito1Receber", True))
        Me.DtDeposito1ReceberDateTimePicker.Location = New System.Drawing.Point(185, 855)
        Me.DtDeposito1ReceberDateTimePicker.Name = "DtDeposito1ReceberDateTimePicker"
        Me.DtDeposito1ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDeposito1ReceberDateTimePicker.TabIndex = 59
        '
        'DtDeposito2ReceberDateTimePicker
        '
        Me.DtDeposito2ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDeposito2Receber", True))
        Me.DtDeposito2ReceberDateTimePicker.Location = New System.Drawing.Point(185, 884)
        Me.DtDeposito2ReceberDateTimePicker.Name = "DtDeposito2ReceberDateTimePicker"
        Me.DtDeposito2ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDeposito2ReceberDateTimePicker.TabIndex = 61
        '
        'DtCompensaReceberDateTimePicker
        '
        Me.DtCompensaReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtCompensaReceber", True))
        Me.DtCompensaReceberDateTimePicker.Location = New System.Drawing.Point(185, 913)
        Me.DtCompensaReceberDateTimePicker.Name = "DtCompensaReceberDateTimePicker"
        Me.DtCompensaReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtCompensaReceberDateTimePicker.TabIndex = 63
        '
        'DtDevolucao1ReceberDateTimePicker
        '
        Me.DtDevolucao1ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDevolucao1Receber", True))
        Me.DtDevolucao1ReceberDateTimePicker.Location = New System.Drawing.Point(185, 942)
        Me.DtDevolucao1ReceberDateTimePicker.Name = "DtDevolucao1ReceberDateTimePicker"
        Me.DtDevolucao1ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDevolucao1ReceberDateTimePicker.TabIndex = 65
        '
        'DtDevolucao2ReceberDateTimePicker
        '
        Me.DtDevolucao2ReceberDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TAB_RECEBERBindingSource, "DtDevolucao2Receber", True))
        Me.DtDevolucao2ReceberDateTimePicker.Location = New System.Drawing.Point(185, 971)
        Me.DtDevolucao2ReceberDateTimePicker.Name = "DtDevolucao2ReceberDateTimePicker"
        Me.DtDevolucao2ReceberDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DtDevolucao2ReceberDateTimePicker.TabIndex = 67
        '
        'NrGrupoReceberTextBox
        '
        Me.NrGrupoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "NrGrupoReceber", True))
        Me.NrGrupoReceberTextBox.Location = New System.Drawing.Point(185, 1000)
        Me.NrGrupoReceberTextBox.Name = "NrGrupoReceberTextBox"
        Me.NrGrupoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NrGrupoReceberTextBox.TabIndex = 69
        '
        'NrCotaReceberTextBox
        '
        Me.NrCotaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "NrCotaReceber", True))
        Me.NrCotaReceberTextBox.Location = New System.Drawing.Point(185, 1029)
        Me.NrCotaReceberTextBox.Name = "NrCotaReceberTextBox"
        Me.NrCotaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NrCotaReceberTextBox.TabIndex = 71
        '
        'ContratoReceberTextBox
        '
        Me.ContratoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ContratoReceber", True))
        Me.ContratoReceberTextBox.Location = New System.Drawing.Point(185, 1058)
        Me.ContratoReceberTextBox.Name = "ContratoReceberTextBox"
        Me.ContratoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ContratoReceberTextBox.TabIndex = 73
        '
        'ContaReceberTextBox
        '
        Me.ContaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ContaReceber", True))
        Me.ContaReceberTextBox.Location = New System.Drawing.Point(185, 1087)
        Me.ContaReceberTextBox.Name = "ContaReceberTextBox"
        Me.ContaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ContaReceberTextBox.TabIndex = 75
        '
        'CodBancoReceberTextBox
        '
        Me.CodBancoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CodBancoReceber", True))
        Me.CodBancoReceberTextBox.Location = New System.Drawing.Point(185, 1116)
        Me.CodBancoReceberTextBox.Name = "CodBancoReceberTextBox"
        Me.CodBancoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CodBancoReceberTextBox.TabIndex = 77
        '
        'BancoReceberTextBox
        '
        Me.BancoReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "BancoReceber", True))
        Me.BancoReceberTextBox.Location = New System.Drawing.Point(185, 1145)
        Me.BancoReceberTextBox.Name = "BancoReceberTextBox"
        Me.BancoReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.BancoReceberTextBox.TabIndex = 79
        '
        'AgenciaReceberTextBox
        '
        Me.AgenciaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "AgenciaReceber", True))
        Me.AgenciaReceberTextBox.Location = New System.Drawing.Point(185, 1174)
        Me.AgenciaReceberTextBox.Name = "AgenciaReceberTextBox"
        Me.AgenciaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.AgenciaReceberTextBox.TabIndex = 81
        '
        'ContaBancReceberTextBox
        '
        Me.ContaBancReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ContaBancReceber", True))
        Me.ContaBancReceberTextBox.Location = New System.Drawing.Point(185, 1203)
        Me.ContaBancReceberTextBox.Name = "ContaBancReceberTextBox"
        Me.ContaBancReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ContaBancReceberTextBox.TabIndex = 83
        '
        'NChequeReceberTextBox
        '
        Me.NChequeReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "nChequeReceber", True))
        Me.NChequeReceberTextBox.Location = New System.Drawing.Point(185, 1232)
        Me.NChequeReceberTextBox.Name = "NChequeReceberTextBox"
        Me.NChequeReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NChequeReceberTextBox.TabIndex = 85
        '
        'EmitenteReceberTextBox
        '
        Me.EmitenteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "EmitenteReceber", True))
        Me.EmitenteReceberTextBox.Location = New System.Drawing.Point(185, 1261)
        Me.EmitenteReceberTextBox.Name = "EmitenteReceberTextBox"
        Me.EmitenteReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.EmitenteReceberTextBox.TabIndex = 87
        '
        'ObsChequeTextBox
        '
        Me.ObsChequeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ObsCheque", True))
        Me.ObsChequeTextBox.Location = New System.Drawing.Point(185, 1290)
        Me.ObsChequeTextBox.Name = "ObsChequeTextBox"
        Me.ObsChequeTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ObsChequeTextBox.TabIndex = 89
        '
        'DataCobraReceberTextBox
        '
        Me.DataCobraReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DataCobraReceber", True))
        Me.DataCobraReceberTextBox.Location = New System.Drawing.Point(185, 1319)
        Me.DataCobraReceberTextBox.Name = "DataCobraReceberTextBox"
        Me.DataCobraReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DataCobraReceberTextBox.TabIndex = 91
        '
        'TipoCobrancaTextBox
        '
        Me.TipoCobrancaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "TipoCobranca", True))
        Me.TipoCobrancaTextBox.Location = New System.Drawing.Point(185, 1348)
        Me.TipoCobrancaTextBox.Name = "TipoCobrancaTextBox"
        Me.TipoCobrancaTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TipoCobrancaTextBox.TabIndex = 93
        '
        'OrigemReceberTextBox
        '
        Me.OrigemReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "OrigemReceber", True))
        Me.OrigemReceberTextBox.Location = New System.Drawing.Point(185, 1377)
        Me.OrigemReceberTextBox.Name = "OrigemReceberTextBox"
        Me.OrigemReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.OrigemReceberTextBox.TabIndex = 95
        '
        'DividaReceberTextBox
        '
        Me.DividaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "DividaReceber", True))
        Me.DividaReceberTextBox.Location = New System.Drawing.Point(185, 1406)
        Me.DividaReceberTextBox.Name = "DividaReceberTextBox"
        Me.DividaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DividaReceberTextBox.TabIndex = 97
        '
        'PedidoVendaReceberTextBox
        '
        Me.PedidoVendaReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "PedidoVendaReceber", True))
        Me.PedidoVendaReceberTextBox.Location = New System.Drawing.Point(185, 1435)
        Me.PedidoVendaReceberTextBox.Name = "PedidoVendaReceberTextBox"
        Me.PedidoVendaReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.PedidoVendaReceberTextBox.TabIndex = 99
        '
        'MesesAtrazadosReceberTextBox
        '
        Me.MesesAtrazadosReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "MesesAtrazadosReceber", True))
        Me.MesesAtrazadosReceberTextBox.Location = New System.Drawing.Point(185, 1464)
        Me.MesesAtrazadosReceberTextBox.Name = "MesesAtrazadosReceberTextBox"
        Me.MesesAtrazadosReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.MesesAtrazadosReceberTextBox.TabIndex = 101
        '
        'QuitadaCheckBox1
        '
        Me.QuitadaCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_RECEBERBindingSource, "Quitada", True))
        Me.QuitadaCheckBox1.Location = New System.Drawing.Point(185, 1493)
        Me.QuitadaCheckBox1.Name = "QuitadaCheckBox1"
        Me.QuitadaCheckBox1.Size = New System.Drawing.Size(200, 24)
        Me.QuitadaCheckBox1.TabIndex = 103
        Me.QuitadaCheckBox1.Text = "CheckBox2"
        Me.QuitadaCheckBox1.UseVisualStyleBackColor = True
        '
        'ControleClienteReceberTextBox
        '
        Me.ControleClienteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "ControleClienteReceber", True))
        Me.ControleClienteReceberTextBox.Location = New System.Drawing.Point(185, 1523)
        Me.ControleClienteReceberTextBox.Name = "ControleClienteReceberTextBox"
        Me.ControleClienteReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ControleClienteReceberTextBox.TabIndex = 105
        '
        'CodClienteReceberTextBox
        '
        Me.CodClienteReceberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_RECEBERBindingSource, "CodClienteReceber", True))
        Me.CodClienteReceberTextBox.Location = New System.Drawing.Point(185, 1552)
        Me.CodClienteReceberTextBox.Name = "CodClienteReceberTextBox"
        Me.CodClienteReceberTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CodClienteReceberTextBox.TabIndex = 107
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(351, 493)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(111, 29)
        Me.Button8.TabIndex = 20
        Me.Button8.Text = "&Ok"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'TextBoxHaver
        '
        Me.TextBoxHaver.Enabled = False
        Me.TextBoxHaver.Location = New System.Drawing.Point(245, 497)
        Me.TextBoxHaver.Name = "TextBoxHaver"
        Me.TextBoxHaver.Size = New System.Drawing.Size(100, 23)
        Me.TextBoxHaver.TabIndex = 20
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(123, 493)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(111, 29)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "&Haver"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'QuitadaCheckBox
        '
        Me.QuitadaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_RECEBERBindingSource, "Quitada", True))
        Me.QuitadaCheckBox.Location = New System.Drawing.Point(335, 0)
        Me.QuitadaCheckBox.Name = "QuitadaCheckBox"
        Me.QuitadaCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.QuitadaCheckBox.TabIndex = 13
        Me.QuitadaCheckBox.Text = "CheckBox2"
        Me.QuitadaCheckBox.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(86, 102)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(129, 19)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.Text = "&Pesquisa Avançada"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(3, 493)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 29)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "&Remover Juros"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CodigoClienteTextBox
        '
        Me.CodigoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodigoCliente", True))
        Me.CodigoClienteTextBox.Location = New System.Drawing.Point(167, 0)
        Me.CodigoClienteTextBox.Name = "CodigoClienteTextBox"
        Me.CodigoClienteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodigoClienteTextBox.TabIndex = 13
        '
        'TAB_CLIENTEBindingSource
        '
        Me.TAB_CLIENTEBindingSource.DataMember = "TAB_CLIENTE"
        Me.TAB_CLIENTEBindingSource.DataSource = Me._OBSATODataSet
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(781, 101)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(73, 19)
        Me.RadioButton3.TabIndex = 15
        Me.RadioButton3.Text = "&Controle"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'ControleClienteTextBox
        '
        Me.ControleClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ControleCliente", True))
        Me.ControleClienteTextBox.Location = New System.Drawing.Point(412, 0)
        Me.ControleClienteTextBox.Name = "ControleClienteTextBox"
        Me.ControleClienteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleClienteTextBox.TabIndex = 13
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(700, 101)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton2.TabIndex = 15
        Me.RadioButton2.Text = "&Código"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(627, 101)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(59, 19)
        Me.RadioButton1.TabIndex = 14
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "&Nome"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'NomeClienteTextBox
        '
        Me.NomeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "NomeCliente", True))
        Me.NomeClienteTextBox.Location = New System.Drawing.Point(558, -1)
        Me.NomeClienteTextBox.Name = "NomeClienteTextBox"
        Me.NomeClienteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomeClienteTextBox.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(860, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 15)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Status Conta"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(401, 152)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(111, 29)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "&Desmarcar Todas"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(284, 152)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(111, 29)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "&Desmarcar Todas"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ButtonQuitar
        '
        Me.ButtonQuitar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonQuitar.Enabled = False
        Me.ButtonQuitar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQuitar.ForeColor = System.Drawing.Color.White
        Me.ButtonQuitar.Location = New System.Drawing.Point(3, 152)
        Me.ButtonQuitar.Name = "ButtonQuitar"
        Me.ButtonQuitar.Size = New System.Drawing.Size(75, 29)
        Me.ButtonQuitar.TabIndex = 9
        Me.ButtonQuitar.Text = "&Quitar"
        Me.ButtonQuitar.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"NÃO PAGO", "RECEBIDA", "PAGO NA ENTRADA", "EXCLUIDA", "TODAS"})
        Me.ComboBox1.Location = New System.Drawing.Point(863, 123)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 23)
        Me.ComboBox1.TabIndex = 10
        Me.ComboBox1.Text = "NÃO PAGO"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(167, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 29)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "&Seleciona Todas"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TAB_HAVER_RECDataGridView
        '
        Me.TAB_HAVER_RECDataGridView.AllowUserToAddRows = False
        Me.TAB_HAVER_RECDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_HAVER_RECDataGridView.AutoGenerateColumns = False
        Me.TAB_HAVER_RECDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TAB_HAVER_RECDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_HAVER_RECDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.TAB_HAVER_RECDataGridView.DataSource = Me.TAB_HAVER_RECBindingSource
        Me.TAB_HAVER_RECDataGridView.Location = New System.Drawing.Point(678, 494)
        Me.TAB_HAVER_RECDataGridView.Name = "TAB_HAVER_RECDataGridView"
        Me.TAB_HAVER_RECDataGridView.ReadOnly = True
        Me.TAB_HAVER_RECDataGridView.Size = New System.Drawing.Size(338, 87)
        Me.TAB_HAVER_RECDataGridView.TabIndex = 18
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "DevedorHaver"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Devedor"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DataHaver"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ValorHaver"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Valor"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "RecebimentoHaver"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Recebimento"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "CaixaHaver"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Caixa"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "PedidoDocRecHaver"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Pedido"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "CodCliHaver"
        Me.DataGridViewTextBoxColumn39.HeaderText = "CodCli"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'TAB_HAVER_RECBindingSource
        '
        Me.TAB_HAVER_RECBindingSource.DataMember = "TAB_RECEBER_TAB_HAVER_REC"
        Me.TAB_HAVER_RECBindingSource.DataSource = Me.TAB_RECEBERBindingSource
        '
        'TAB_CLIENTEDataGridView
        '
        Me.TAB_CLIENTEDataGridView.AllowUserToAddRows = False
        Me.TAB_CLIENTEDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAB_CLIENTEDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.TAB_CLIENTEDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TAB_CLIENTEDataGridView.AutoGenerateColumns = False
        Me.TAB_CLIENTEDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CLIENTEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_CLIENTEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomeCliente, Me.ControleClienteDataGridViewTextBoxColumn, Me.CodigoClienteDataGridViewTextBoxColumn, Me.NomeClienteDataGridViewTextBoxColumn, Me.EnderecoClienteDataGridViewTextBoxColumn, Me.BairroClienteDataGridViewTextBoxColumn, Me.CidadeClienteDataGridViewTextBoxColumn, Me.EstadoClienteDataGridViewTextBoxColumn, Me.CepClienteDataGridViewTextBoxColumn, Me.TelefoneClienteDataGridViewTextBoxColumn, Me.RefBanClienteDataGridViewTextBoxColumn, Me.DataCadastroClienteDataGridViewTextBoxColumn, Me.TipoClienteDataGridViewTextBoxColumn, Me.VendedorClienteDataGridViewTextBoxColumn, Me.ObsClienteDataGridViewTextBoxColumn, Me.EMailClienteDataGridViewTextBoxColumn, Me.NumCartaoClienteDataGridViewTextBoxColumn, Me.ValidadeClienteDataGridViewTextBoxColumn, Me.CGCClienteDataGridViewTextBoxColumn, Me.LimiteCredClienteDataGridViewTextBoxColumn, Me.ContatoClienteDataGridViewTextBoxColumn, Me.InscricaoEstadClienteDataGridViewTextBoxColumn, Me.AtividadeClienteDataGridViewTextBoxColumn, Me.FaxClienteDataGridViewTextBoxColumn, Me.FisicaClienteDataGridViewCheckBoxColumn, Me.JuridicaClienteDataGridViewCheckBoxColumn, Me.IdentidadeClienteDataGridViewTextBoxColumn, Me.CpfClienteDataGridViewTextBoxColumn, Me.NascimentoClienteDataGridViewTextBoxColumn, Me.FiliacaoClienteDataGridViewTextBoxColumn, Me.ProfissaoClienteDataGridViewTextBoxColumn, Me.FantasiaApelidoClienteDataGridViewTextBoxColumn, Me.UlTvendaClienteDataGridViewTextBoxColumn, Me.InativoClienteDataGridViewCheckBoxColumn, Me.RdMensalClienteDataGridViewTextBoxColumn, Me.EmpresaClienteDataGridViewTextBoxColumn, Me.DataCobrancaClienteDataGridViewTextBoxColumn, Me.ComplementoClienteDataGridViewTextBoxColumn, Me.CodRegimeTribClienteDataGridViewTextBoxColumn, Me.RegimeTributarioClienteDataGridViewTextBoxColumn, Me.CelularClienteDataGridViewTextBoxColumn, Me.CodMunicipioClienteDataGridViewTextBoxColumn, Me.NumeroClienteDataGridViewTextBoxColumn, Me.TipoPrecoClienteDataGridViewTextBoxColumn, Me.CodPaisClienteDataGridViewTextBoxColumn, Me.MatriculaConvenioClienteDataGridViewTextBoxColumn, Me.TipoDocClienteDataGridViewTextBoxColumn, Me.DataUltFaturaClienteDataGridViewTextBoxColumn, Me.LimiteClienteDataGridViewTextBoxColumn, Me.SaldoLimiteDataGridViewTextBoxColumn, Me.ReceberClienteDataGridViewTextBoxColumn, Me.RecebidasClienteDataGridViewTextBoxColumn, Me.VencidasClienteDataGridViewTextBoxColumn, Me.UltimaVendaClienteDataGridViewTextBoxColumn, Me.DiaPagamentoClienteDataGridViewTextBoxColumn, Me.TipoPrazoClienteDataGridViewTextBoxColumn, Me.CaixaClienteDataGridViewTextBoxColumn, Me.UsuarioClienteDataGridViewTextBoxColumn, Me.DividaClienteDataGridViewTextBoxColumn, Me.JurosClienteDataGridViewTextBoxColumn, Me.ApagarClienteDataGridViewTextBoxColumn, Me.RecebimentoEmClienteDataGridViewTextBoxColumn, Me.EmitirReciboClienteDataGridViewCheckBoxColumn, Me.BancoClienteDataGridViewTextBoxColumn, Me.AgenciaClienteDataGridViewTextBoxColumn, Me.ContaClienteDataGridViewTextBoxColumn, Me.NChequeClienteDataGridViewTextBoxColumn, Me.EmitenteClienteDataGridViewTextBoxColumn, Me.DepositoClienteDataGridViewTextBoxColumn, Me.Devolucao1ClienteDataGridViewTextBoxColumn, Me.Devolucao2ClienteDataGridViewTextBoxColumn, Me.RepresentacaoClienteDataGridViewTextBoxColumn, Me.ImagemClienteDataGridViewImageColumn, Me.LiberadoClienteDataGridViewCheckBoxColumn, Me.BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn, Me.BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn, Me.BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn, Me.DiasPagMensalClienteDataGridViewTextBoxColumn, Me.DiasPagVencimentoClienteDataGridViewTextBoxColumn, Me.CaminhoDaImagemClienteDataGridViewTextBoxColumn, Me.ConjugueSocioClienteDataGridViewTextBoxColumn, Me.PedidoVendaClienteDataGridViewTextBoxColumn, Me.ContratoFichaClienteDataGridViewTextBoxColumn, Me.ValorVencidoClienteDataGridViewTextBoxColumn, Me.MarcClienteDataGridViewTextBoxColumn})
        Me.TAB_CLIENTEDataGridView.DataSource = Me.TAB_CLIENTEBindingSource
        Me.TAB_CLIENTEDataGridView.GridColor = System.Drawing.Color.White
        Me.TAB_CLIENTEDataGridView.Location = New System.Drawing.Point(152, 124)
        Me.TAB_CLIENTEDataGridView.Name = "TAB_CLIENTEDataGridView"
        Me.TAB_CLIENTEDataGridView.ReadOnly = True
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TAB_CLIENTEDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TAB_CLIENTEDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.TAB_CLIENTEDataGridView.Size = New System.Drawing.Size(706, 369)
        Me.TAB_CLIENTEDataGridView.TabIndex = 13
        '
        'NomeCliente
        '
        Me.NomeCliente.DataPropertyName = "NomeCliente"
        Me.NomeCliente.FillWeight = 500.0!
        Me.NomeCliente.HeaderText = "N"
        Me.NomeCliente.Name = "NomeCliente"
        Me.NomeCliente.ReadOnly = True
        Me.NomeCliente.Width = 500
        '
        'ControleClienteDataGridViewTextBoxColumn
        '
        Me.ControleClienteDataGridViewTextBoxColumn.DataPropertyName = "ControleCliente"
        Me.ControleClienteDataGridViewTextBoxColumn.HeaderText = "ControleCliente"
        Me.ControleClienteDataGridViewTextBoxColumn.Name = "ControleClienteDataGridViewTextBoxColumn"
        Me.ControleClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodigoClienteDataGridViewTextBoxColumn
        '
        Me.CodigoClienteDataGridViewTextBoxColumn.DataPropertyName = "CodigoCliente"
        Me.CodigoClienteDataGridViewTextBoxColumn.HeaderText = "CodigoCliente"
        Me.CodigoClienteDataGridViewTextBoxColumn.Name = "CodigoClienteDataGridViewTextBoxColumn"
        Me.CodigoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomeClienteDataGridViewTextBoxColumn
        '
        Me.NomeClienteDataGridViewTextBoxColumn.DataPropertyName = "NomeCliente"
        Me.NomeClienteDataGridViewTextBoxColumn.HeaderText = "NomeCliente"
        Me.NomeClienteDataGridViewTextBoxColumn.Name = "NomeClienteDataGridViewTextBoxColumn"
        Me.NomeClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EnderecoClienteDataGridViewTextBoxColumn
        '
        Me.EnderecoClienteDataGridViewTextBoxColumn.DataPropertyName = "EnderecoCliente"
        Me.EnderecoClienteDataGridViewTextBoxColumn.HeaderText = "EnderecoCliente"
        Me.EnderecoClienteDataGridViewTextBoxColumn.Name = "EnderecoClienteDataGridViewTextBoxColumn"
        Me.EnderecoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BairroClienteDataGridViewTextBoxColumn
        '
        Me.BairroClienteDataGridViewTextBoxColumn.DataPropertyName = "BairroCliente"
        Me.BairroClienteDataGridViewTextBoxColumn.HeaderText = "BairroCliente"
        Me.BairroClienteDataGridViewTextBoxColumn.Name = "BairroClienteDataGridViewTextBoxColumn"
        Me.BairroClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CidadeClienteDataGridViewTextBoxColumn
        '
        Me.CidadeClienteDataGridViewTextBoxColumn.DataPropertyName = "CidadeCliente"
        Me.CidadeClienteDataGridViewTextBoxColumn.HeaderText = "CidadeCliente"
        Me.CidadeClienteDataGridViewTextBoxColumn.Name = "CidadeClienteDataGridViewTextBoxColumn"
        Me.CidadeClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EstadoClienteDataGridViewTextBoxColumn
        '
        Me.EstadoClienteDataGridViewTextBoxColumn.DataPropertyName = "EstadoCliente"
        Me.EstadoClienteDataGridViewTextBoxColumn.HeaderText = "EstadoCliente"
        Me.EstadoClienteDataGridViewTextBoxColumn.Name = "EstadoClienteDataGridViewTextBoxColumn"
        Me.EstadoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CepClienteDataGridViewTextBoxColumn
        '
        Me.CepClienteDataGridViewTextBoxColumn.DataPropertyName = "CepCliente"
        Me.CepClienteDataGridViewTextBoxColumn.HeaderText = "CepCliente"
        Me.CepClienteDataGridViewTextBoxColumn.Name = "CepClienteDataGridViewTextBoxColumn"
        Me.CepClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefoneClienteDataGridViewTextBoxColumn
        '
        Me.TelefoneClienteDataGridViewTextBoxColumn.DataPropertyName = "TelefoneCliente"
        Me.TelefoneClienteDataGridViewTextBoxColumn.HeaderText = "TelefoneCliente"
        Me.TelefoneClienteDataGridViewTextBoxColumn.Name = "TelefoneClienteDataGridViewTextBoxColumn"
        Me.TelefoneClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RefBanClienteDataGridViewTextBoxColumn
        '
        Me.RefBanClienteDataGridViewTextBoxColumn.DataPropertyName = "RefBanCliente"
        Me.RefBanClienteDataGridViewTextBoxColumn.HeaderText = "RefBanCliente"
        Me.RefBanClienteDataGridViewTextBoxColumn.Name = "RefBanClienteDataGridViewTextBoxColumn"
        Me.RefBanClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataCadastroClienteDataGridViewTextBoxColumn
        '
        Me.DataCadastroClienteDataGridViewTextBoxColumn.DataPropertyName = "DataCadastroCliente"
        Me.DataCadastroClienteDataGridViewTextBoxColumn.HeaderText = "DataCadastroCliente"
        Me.DataCadastroClienteDataGridViewTextBoxColumn.Name = "DataCadastroClienteDataGridViewTextBoxColumn"
        Me.DataCadastroClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TipoClienteDataGridViewTextBoxColumn
        '
        Me.TipoClienteDataGridViewTextBoxColumn.DataPropertyName = "TipoCliente"
        Me.TipoClienteDataGridViewTextBoxColumn.HeaderText = "TipoCliente"
        Me.TipoClienteDataGridViewTextBoxColumn.Name = "TipoClienteDataGridViewTextBoxColumn"
        Me.TipoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VendedorClienteDataGridViewTextBoxColumn
        '
        Me.VendedorClienteDataGridViewTextBoxColumn.DataPropertyName = "VendedorCliente"
        Me.VendedorClienteDataGridViewTextBoxColumn.HeaderText = "VendedorCliente"
        Me.VendedorClienteDataGridViewTextBoxColumn.Name = "VendedorClienteDataGridViewTextBoxColumn"
        Me.VendedorClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ObsClienteDataGridViewTextBoxColumn
        '
        Me.ObsClienteDataGridViewTextBoxColumn.DataPropertyName = "ObsCliente"
        Me.ObsClienteDataGridViewTextBoxColumn.HeaderText = "ObsCliente"
        Me.ObsClienteDataGridViewTextBoxColumn.Name = "ObsClienteDataGridViewTextBoxColumn"
        Me.ObsClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EMailClienteDataGridViewTextBoxColumn
        '
        Me.EMailClienteDataGridViewTextBoxColumn.DataPropertyName = "eMailCliente"
        Me.EMailClienteDataGridViewTextBoxColumn.HeaderText = "eMailCliente"
        Me.EMailClienteDataGridViewTextBoxColumn.Name = "EMailClienteDataGridViewTextBoxColumn"
        Me.EMailClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NumCartaoClienteDataGridViewTextBoxColumn
        '
        Me.NumCartaoClienteDataGridViewTextBoxColumn.DataPropertyName = "NumCartaoCliente"
        Me.NumCartaoClienteDataGridViewTextBoxColumn.HeaderText = "NumCartaoCliente"
        Me.NumCartaoClienteDataGridViewTextBoxColumn.Name = "NumCartaoClienteDataGridViewTextBoxColumn"
        Me.NumCartaoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValidadeClienteDataGridViewTextBoxColumn
        '
        Me.ValidadeClienteDataGridViewTextBoxColumn.DataPropertyName = "ValidadeCliente"
        Me.ValidadeClienteDataGridViewTextBoxColumn.HeaderText = "ValidadeCliente"
        Me.ValidadeClienteDataGridViewTextBoxColumn.Name = "ValidadeClienteDataGridViewTextBoxColumn"
        Me.ValidadeClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CGCClienteDataGridViewTextBoxColumn
        '
        Me.CGCClienteDataGridViewTextBoxColumn.DataPropertyName = "CGCCliente"
        Me.CGCClienteDataGridViewTextBoxColumn.HeaderText = "CGCCliente"
        Me.CGCClienteDataGridViewTextBoxColumn.Name = "CGCClienteDataGridViewTextBoxColumn"
        Me.CGCClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LimiteCredClienteDataGridViewTextBoxColumn
        '
        Me.LimiteCredClienteDataGridViewTextBoxColumn.DataPropertyName = "LimiteCredCliente"
        Me.LimiteCredClienteDataGridViewTextBoxColumn.HeaderText = "LimiteCredCliente"
        Me.LimiteCredClienteDataGridViewTextBoxColumn.Name = "LimiteCredClienteDataGridViewTextBoxColumn"
        Me.LimiteCredClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContatoClienteDataGridViewTextBoxColumn
        '
        Me.ContatoClienteDataGridViewTextBoxColumn.DataPropertyName = "ContatoCliente"
        Me.ContatoClienteDataGridViewTextBoxColumn.HeaderText = "ContatoCliente"
        Me.ContatoClienteDataGridViewTextBoxColumn.Name = "ContatoClienteDataGridViewTextBoxColumn"
        Me.ContatoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InscricaoEstadClienteDataGridViewTextBoxColumn
        '
        Me.InscricaoEstadClienteDataGridViewTextBoxColumn.DataPropertyName = "InscricaoEstadCliente"
        Me.InscricaoEstadClienteDataGridViewTextBoxColumn.HeaderText = "InscricaoEstadCliente"
        Me.InscricaoEstadClienteDataGridViewTextBoxColumn.Name = "InscricaoEstadClienteDataGridViewTextBoxColumn"
        Me.InscricaoEstadClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AtividadeClienteDataGridViewTextBoxColumn
        '
        Me.AtividadeClienteDataGridViewTextBoxColumn.DataPropertyName = "AtividadeCliente"
        Me.AtividadeClienteDataGridViewTextBoxColumn.HeaderText = "AtividadeCliente"
        Me.AtividadeClienteDataGridViewTextBoxColumn.Name = "AtividadeClienteDataGridViewTextBoxColumn"
        Me.AtividadeClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxClienteDataGridViewTextBoxColumn
        '
        Me.FaxClienteDataGridViewTextBoxColumn.DataPropertyName = "FaxCliente"
        Me.FaxClienteDataGridViewTextBoxColumn.HeaderText = "FaxCliente"
        Me.FaxClienteDataGridViewTextBoxColumn.Name = "FaxClienteDataGridViewTextBoxColumn"
        Me.FaxClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FisicaClienteDataGridViewCheckBoxColumn
        '
        Me.FisicaClienteDataGridViewCheckBoxColumn.DataPropertyName = "FisicaCliente"
        Me.FisicaClienteDataGridViewCheckBoxColumn.HeaderText = "FisicaCliente"
        Me.FisicaClienteDataGridViewCheckBoxColumn.Name = "FisicaClienteDataGridViewCheckBoxColumn"
        Me.FisicaClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'JuridicaClienteDataGridViewCheckBoxColumn
        '
        Me.JuridicaClienteDataGridViewCheckBoxColumn.DataPropertyName = "JuridicaCliente"
        Me.JuridicaClienteDataGridViewCheckBoxColumn.HeaderText = "JuridicaCliente"
        Me.JuridicaClienteDataGridViewCheckBoxColumn.Name = "JuridicaClienteDataGridViewCheckBoxColumn"
        Me.JuridicaClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'IdentidadeClienteDataGridViewTextBoxColumn
        '
        Me.IdentidadeClienteDataGridViewTextBoxColumn.DataPropertyName = "IdentidadeCliente"
        Me.IdentidadeClienteDataGridViewTextBoxColumn.HeaderText = "IdentidadeCliente"
        Me.IdentidadeClienteDataGridViewTextBoxColumn.Name = "IdentidadeClienteDataGridViewTextBoxColumn"
        Me.IdentidadeClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CpfClienteDataGridViewTextBoxColumn
        '
        Me.CpfClienteDataGridViewTextBoxColumn.DataPropertyName = "CpfCliente"
        Me.CpfClienteDataGridViewTextBoxColumn.HeaderText = "CpfCliente"
        Me.CpfClienteDataGridViewTextBoxColumn.Name = "CpfClienteDataGridViewTextBoxColumn"
        Me.CpfClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NascimentoClienteDataGridViewTextBoxColumn
        '
        Me.NascimentoClienteDataGridViewTextBoxColumn.DataPropertyName = "NascimentoCliente"
        Me.NascimentoClienteDataGridViewTextBoxColumn.HeaderText = "NascimentoCliente"
        Me.NascimentoClienteDataGridViewTextBoxColumn.Name = "NascimentoClienteDataGridViewTextBoxColumn"
        Me.NascimentoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FiliacaoClienteDataGridViewTextBoxColumn
        '
        Me.FiliacaoClienteDataGridViewTextBoxColumn.DataPropertyName = "FiliacaoCliente"
        Me.FiliacaoClienteDataGridViewTextBoxColumn.HeaderText = "FiliacaoCliente"
        Me.FiliacaoClienteDataGridViewTextBoxColumn.Name = "FiliacaoClienteDataGridViewTextBoxColumn"
        Me.FiliacaoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProfissaoClienteDataGridViewTextBoxColumn
        '
        Me.ProfissaoClienteDataGridViewTextBoxColumn.DataPropertyName = "ProfissaoCliente"
        Me.ProfissaoClienteDataGridViewTextBoxColumn.HeaderText = "ProfissaoCliente"
        Me.ProfissaoClienteDataGridViewTextBoxColumn.Name = "ProfissaoClienteDataGridViewTextBoxColumn"
        Me.ProfissaoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FantasiaApelidoClienteDataGridViewTextBoxColumn
        '
        Me.FantasiaApelidoClienteDataGridViewTextBoxColumn.DataPropertyName = "FantasiaApelidoCliente"
        Me.FantasiaApelidoClienteDataGridViewTextBoxColumn.HeaderText = "FantasiaApelidoCliente"
        Me.FantasiaApelidoClienteDataGridViewTextBoxColumn.Name = "FantasiaApelidoClienteDataGridViewTextBoxColumn"
        Me.FantasiaApelidoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UlTvendaClienteDataGridViewTextBoxColumn
        '
        Me.UlTvendaClienteDataGridViewTextBoxColumn.DataPropertyName = "UlTvendaCliente"
        Me.UlTvendaClienteDataGridViewTextBoxColumn.HeaderText = "UlTvendaCliente"
        Me.UlTvendaClienteDataGridViewTextBoxColumn.Name = "UlTvendaClienteDataGridViewTextBoxColumn"
        Me.UlTvendaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InativoClienteDataGridViewCheckBoxColumn
        '
        Me.InativoClienteDataGridViewCheckBoxColumn.DataPropertyName = "InativoCliente"
        Me.InativoClienteDataGridViewCheckBoxColumn.HeaderText = "InativoCliente"
        Me.InativoClienteDataGridViewCheckBoxColumn.Name = "InativoClienteDataGridViewCheckBoxColumn"
        Me.InativoClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'RdMensalClienteDataGridViewTextBoxColumn
        '
        Me.RdMensalClienteDataGridViewTextBoxColumn.DataPropertyName = "RdMensalCliente"
        Me.RdMensalClienteDataGridViewTextBoxColumn.HeaderText = "RdMensalCliente"
        Me.RdMensalClienteDataGridViewTextBoxColumn.Name = "RdMensalClienteDataGridViewTextBoxColumn"
        Me.RdMensalClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmpresaClienteDataGridViewTextBoxColumn
        '
        Me.EmpresaClienteDataGridViewTextBoxColumn.DataPropertyName = "EmpresaCliente"
        Me.EmpresaClienteDataGridViewTextBoxColumn.HeaderText = "EmpresaCliente"
        Me.EmpresaClienteDataGridViewTextBoxColumn.Name = "EmpresaClienteDataGridViewTextBoxColumn"
        Me.EmpresaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataCobrancaClienteDataGridViewTextBoxColumn
        '
        Me.DataCobrancaClienteDataGridViewTextBoxColumn.DataPropertyName = "DataCobrancaCliente"
        Me.DataCobrancaClienteDataGridViewTextBoxColumn.HeaderText = "DataCobrancaCliente"
        Me.DataCobrancaClienteDataGridViewTextBoxColumn.Name = "DataCobrancaClienteDataGridViewTextBoxColumn"
        Me.DataCobrancaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ComplementoClienteDataGridViewTextBoxColumn
        '
        Me.ComplementoClienteDataGridViewTextBoxColumn.DataPropertyName = "ComplementoCliente"
        Me.ComplementoClienteDataGridViewTextBoxColumn.HeaderText = "ComplementoCliente"
        Me.ComplementoClienteDataGridViewTextBoxColumn.Name = "ComplementoClienteDataGridViewTextBoxColumn"
        Me.ComplementoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodRegimeTribClienteDataGridViewTextBoxColumn
        '
        Me.CodRegimeTribClienteDataGridViewTextBoxColumn.DataPropertyName = "CodRegimeTribCliente"
        Me.CodRegimeTribClienteDataGridViewTextBoxColumn.HeaderText = "CodRegimeTribCliente"
        Me.CodRegimeTribClienteDataGridViewTextBoxColumn.Name = "CodRegimeTribClienteDataGridViewTextBoxColumn"
        Me.CodRegimeTribClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RegimeTributarioClienteDataGridViewTextBoxColumn
        '
        Me.RegimeTributarioClienteDataGridViewTextBoxColumn.DataPropertyName = "RegimeTributarioCliente"
        Me.RegimeTributarioClienteDataGridViewTextBoxColumn.HeaderText = "RegimeTributarioCliente"
        Me.RegimeTributarioClienteDataGridViewTextBoxColumn.Name = "RegimeTributarioClienteDataGridViewTextBoxColumn"
        Me.RegimeTributarioClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CelularClienteDataGridViewTextBoxColumn
        '
        Me.CelularClienteDataGridViewTextBoxColumn.DataPropertyName = "CelularCliente"
        Me.CelularClienteDataGridViewTextBoxColumn.HeaderText = "CelularCliente"
        Me.CelularClienteDataGridViewTextBoxColumn.Name = "CelularClienteDataGridViewTextBoxColumn"
        Me.CelularClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodMunicipioClienteDataGridViewTextBoxColumn
        '
        Me.CodMunicipioClienteDataGridViewTextBoxColumn.DataPropertyName = "CodMunicipioCliente"
        Me.CodMunicipioClienteDataGridViewTextBoxColumn.HeaderText = "CodMunicipioCliente"
        Me.CodMunicipioClienteDataGridViewTextBoxColumn.Name = "CodMunicipioClienteDataGridViewTextBoxColumn"
        Me.CodMunicipioClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NumeroClienteDataGridViewTextBoxColumn
        '
        Me.NumeroClienteDataGridViewTextBoxColumn.DataPropertyName = "NumeroCliente"
        Me.NumeroClienteDataGridViewTextBoxColumn.HeaderText = "NumeroCliente"
        Me.NumeroClienteDataGridViewTextBoxColumn.Name = "NumeroClienteDataGridViewTextBoxColumn"
        Me.NumeroClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TipoPrecoClienteDataGridViewTextBoxColumn
        '
        Me.TipoPrecoClienteDataGridViewTextBoxColumn.DataPropertyName = "TipoPrecoCliente"
        Me.TipoPrecoClienteDataGridViewTextBoxColumn.HeaderText = "TipoPrecoCliente"
        Me.TipoPrecoClienteDataGridViewTextBoxColumn.Name = "TipoPrecoClienteDataGridViewTextBoxColumn"
        Me.TipoPrecoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodPaisClienteDataGridViewTextBoxColumn
        '
        Me.CodPaisClienteDataGridViewTextBoxColumn.DataPropertyName = "CodPaisCliente"
        Me.CodPaisClienteDataGridViewTextBoxColumn.HeaderText = "CodPaisCliente"
        Me.CodPaisClienteDataGridViewTextBoxColumn.Name = "CodPaisClienteDataGridViewTextBoxColumn"
        Me.CodPaisClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MatriculaConvenioClienteDataGridViewTextBoxColumn
        '
        Me.MatriculaConvenioClienteDataGridViewTextBoxColumn.DataPropertyName = "MatriculaConvenioCliente"
        Me.MatriculaConvenioClienteDataGridViewTextBoxColumn.HeaderText = "MatriculaConvenioCliente"
        Me.MatriculaConvenioClienteDataGridViewTextBoxColumn.Name = "MatriculaConvenioClienteDataGridViewTextBoxColumn"
        Me.MatriculaConvenioClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TipoDocClienteDataGridViewTextBoxColumn
        '
        Me.TipoDocClienteDataGridViewTextBoxColumn.DataPropertyName = "TipoDocCliente"
        Me.TipoDocClienteDataGridViewTextBoxColumn.HeaderText = "TipoDocCliente"
        Me.TipoDocClienteDataGridViewTextBoxColumn.Name = "TipoDocClienteDataGridViewTextBoxColumn"
        Me.TipoDocClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataUltFaturaClienteDataGridViewTextBoxColumn
        '
        Me.DataUltFaturaClienteDataGridViewTextBoxColumn.DataPropertyName = "DataUltFaturaCliente"
        Me.DataUltFaturaClienteDataGridViewTextBoxColumn.HeaderText = "DataUltFaturaCliente"
        Me.DataUltFaturaClienteDataGridViewTextBoxColumn.Name = "DataUltFaturaClienteDataGridViewTextBoxColumn"
        Me.DataUltFaturaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LimiteClienteDataGridViewTextBoxColumn
        '
        Me.LimiteClienteDataGridViewTextBoxColumn.DataPropertyName = "LimiteCliente"
        Me.LimiteClienteDataGridViewTextBoxColumn.HeaderText = "LimiteCliente"
        Me.LimiteClienteDataGridViewTextBoxColumn.Name = "LimiteClienteDataGridViewTextBoxColumn"
        Me.LimiteClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SaldoLimiteDataGridViewTextBoxColumn
        '
        Me.SaldoLimiteDataGridViewTextBoxColumn.DataPropertyName = "SaldoLimite"
        Me.SaldoLimiteDataGridViewTextBoxColumn.HeaderText = "SaldoLimite"
        Me.SaldoLimiteDataGridViewTextBoxColumn.Name = "SaldoLimiteDataGridViewTextBoxColumn"
        Me.SaldoLimiteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReceberClienteDataGridViewTextBoxColumn
        '
        Me.ReceberClienteDataGridViewTextBoxColumn.DataPropertyName = "ReceberCliente"
        Me.ReceberClienteDataGridViewTextBoxColumn.HeaderText = "ReceberCliente"
        Me.ReceberClienteDataGridViewTextBoxColumn.Name = "ReceberClienteDataGridViewTextBoxColumn"
        Me.ReceberClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RecebidasClienteDataGridViewTextBoxColumn
        '
        Me.RecebidasClienteDataGridViewTextBoxColumn.DataPropertyName = "RecebidasCliente"
        Me.RecebidasClienteDataGridViewTextBoxColumn.HeaderText = "RecebidasCliente"
        Me.RecebidasClienteDataGridViewTextBoxColumn.Name = "RecebidasClienteDataGridViewTextBoxColumn"
        Me.RecebidasClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VencidasClienteDataGridViewTextBoxColumn
        '
        Me.VencidasClienteDataGridViewTextBoxColumn.DataPropertyName = "VencidasCliente"
        Me.VencidasClienteDataGridViewTextBoxColumn.HeaderText = "VencidasCliente"
        Me.VencidasClienteDataGridViewTextBoxColumn.Name = "VencidasClienteDataGridViewTextBoxColumn"
        Me.VencidasClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UltimaVendaClienteDataGridViewTextBoxColumn
        '
        Me.UltimaVendaClienteDataGridViewTextBoxColumn.DataPropertyName = "UltimaVendaCliente"
        Me.UltimaVendaClienteDataGridViewTextBoxColumn.HeaderText = "UltimaVendaCliente"
        Me.UltimaVendaClienteDataGridViewTextBoxColumn.Name = "UltimaVendaClienteDataGridViewTextBoxColumn"
        Me.UltimaVendaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DiaPagamentoClienteDataGridViewTextBoxColumn
        '
        Me.DiaPagamentoClienteDataGridViewTextBoxColumn.DataPropertyName = "DiaPagamentoCliente"
        Me.DiaPagamentoClienteDataGridViewTextBoxColumn.HeaderText = "DiaPagamentoCliente"
        Me.DiaPagamentoClienteDataGridViewTextBoxColumn.Name = "DiaPagamentoClienteDataGridViewTextBoxColumn"
        Me.DiaPagamentoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TipoPrazoClienteDataGridViewTextBoxColumn
        '
        Me.TipoPrazoClienteDataGridViewTextBoxColumn.DataPropertyName = "TipoPrazoCliente"
        Me.TipoPrazoClienteDataGridViewTextBoxColumn.HeaderText = "TipoPrazoCliente"
        Me.TipoPrazoClienteDataGridViewTextBoxColumn.Name = "TipoPrazoClienteDataGridViewTextBoxColumn"
        Me.TipoPrazoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CaixaClienteDataGridViewTextBoxColumn
        '
        Me.CaixaClienteDataGridViewTextBoxColumn.DataPropertyName = "CaixaCliente"
        Me.CaixaClienteDataGridViewTextBoxColumn.HeaderText = "CaixaCliente"
        Me.CaixaClienteDataGridViewTextBoxColumn.Name = "CaixaClienteDataGridViewTextBoxColumn"
        Me.CaixaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UsuarioClienteDataGridViewTextBoxColumn
        '
        Me.UsuarioClienteDataGridViewTextBoxColumn.DataPropertyName = "UsuarioCliente"
        Me.UsuarioClienteDataGridViewTextBoxColumn.HeaderText = "UsuarioCliente"
        Me.UsuarioClienteDataGridViewTextBoxColumn.Name = "UsuarioClienteDataGridViewTextBoxColumn"
        Me.UsuarioClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DividaClienteDataGridViewTextBoxColumn
        '
        Me.DividaClienteDataGridViewTextBoxColumn.DataPropertyName = "DividaCliente"
        Me.DividaClienteDataGridViewTextBoxColumn.HeaderText = "DividaCliente"
        Me.DividaClienteDataGridViewTextBoxColumn.Name = "DividaClienteDataGridViewTextBoxColumn"
        Me.DividaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JurosClienteDataGridViewTextBoxColumn
        '
        Me.JurosClienteDataGridViewTextBoxColumn.DataPropertyName = "JurosCliente"
        Me.JurosClienteDataGridViewTextBoxColumn.HeaderText = "JurosCliente"
        Me.JurosClienteDataGridViewTextBoxColumn.Name = "JurosClienteDataGridViewTextBoxColumn"
        Me.JurosClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ApagarClienteDataGridViewTextBoxColumn
        '
        Me.ApagarClienteDataGridViewTextBoxColumn.DataPropertyName = "ApagarCliente"
        Me.ApagarClienteDataGridViewTextBoxColumn.HeaderText = "ApagarCliente"
        Me.ApagarClienteDataGridViewTextBoxColumn.Name = "ApagarClienteDataGridViewTextBoxColumn"
        Me.ApagarClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RecebimentoEmClienteDataGridViewTextBoxColumn
        '
        Me.RecebimentoEmClienteDataGridViewTextBoxColumn.DataPropertyName = "RecebimentoEmCliente"
        Me.RecebimentoEmClienteDataGridViewTextBoxColumn.HeaderText = "RecebimentoEmCliente"
        Me.RecebimentoEmClienteDataGridViewTextBoxColumn.Name = "RecebimentoEmClienteDataGridViewTextBoxColumn"
        Me.RecebimentoEmClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmitirReciboClienteDataGridViewCheckBoxColumn
        '
        Me.EmitirReciboClienteDataGridViewCheckBoxColumn.DataPropertyName = "EmitirReciboCliente"
        Me.EmitirReciboClienteDataGridViewCheckBoxColumn.HeaderText = "EmitirReciboCliente"
        Me.EmitirReciboClienteDataGridViewCheckBoxColumn.Name = "EmitirReciboClienteDataGridViewCheckBoxColumn"
        Me.EmitirReciboClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'BancoClienteDataGridViewTextBoxColumn
        '
        Me.BancoClienteDataGridViewTextBoxColumn.DataPropertyName = "BancoCliente"
        Me.BancoClienteDataGridViewTextBoxColumn.HeaderText = "BancoCliente"
        Me.BancoClienteDataGridViewTextBoxColumn.Name = "BancoClienteDataGridViewTextBoxColumn"
        Me.BancoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AgenciaClienteDataGridViewTextBoxColumn
        '
        Me.AgenciaClienteDataGridViewTextBoxColumn.DataPropertyName = "AgenciaCliente"
        Me.AgenciaClienteDataGridViewTextBoxColumn.HeaderText = "AgenciaCliente"
        Me.AgenciaClienteDataGridViewTextBoxColumn.Name = "AgenciaClienteDataGridViewTextBoxColumn"
        Me.AgenciaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContaClienteDataGridViewTextBoxColumn
        '
        Me.ContaClienteDataGridViewTextBoxColumn.DataPropertyName = "ContaCliente"
        Me.ContaClienteDataGridViewTextBoxColumn.HeaderText = "ContaCliente"
        Me.ContaClienteDataGridViewTextBoxColumn.Name = "ContaClienteDataGridViewTextBoxColumn"
        Me.ContaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NChequeClienteDataGridViewTextBoxColumn
        '
        Me.NChequeClienteDataGridViewTextBoxColumn.DataPropertyName = "nChequeCliente"
        Me.NChequeClienteDataGridViewTextBoxColumn.HeaderText = "nChequeCliente"
        Me.NChequeClienteDataGridViewTextBoxColumn.Name = "NChequeClienteDataGridViewTextBoxColumn"
        Me.NChequeClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmitenteClienteDataGridViewTextBoxColumn
        '
        Me.EmitenteClienteDataGridViewTextBoxColumn.DataPropertyName = "EmitenteCliente"
        Me.EmitenteClienteDataGridViewTextBoxColumn.HeaderText = "EmitenteCliente"
        Me.EmitenteClienteDataGridViewTextBoxColumn.Name = "EmitenteClienteDataGridViewTextBoxColumn"
        Me.EmitenteClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DepositoClienteDataGridViewTextBoxColumn
        '
        Me.DepositoClienteDataGridViewTextBoxColumn.DataPropertyName = "DepositoCliente"
        Me.DepositoClienteDataGridViewTextBoxColumn.HeaderText = "DepositoCliente"
        Me.DepositoClienteDataGridViewTextBoxColumn.Name = "DepositoClienteDataGridViewTextBoxColumn"
        Me.DepositoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Devolucao1ClienteDataGridViewTextBoxColumn
        '
        Me.Devolucao1ClienteDataGridViewTextBoxColumn.DataPropertyName = "Devolucao1Cliente"
        Me.Devolucao1ClienteDataGridViewTextBoxColumn.HeaderText = "Devolucao1Cliente"
        Me.Devolucao1ClienteDataGridViewTextBoxColumn.Name = "Devolucao1ClienteDataGridViewTextBoxColumn"
        Me.Devolucao1ClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Devolucao2ClienteDataGridViewTextBoxColumn
        '
        Me.Devolucao2ClienteDataGridViewTextBoxColumn.DataPropertyName = "Devolucao2Cliente"
        Me.Devolucao2ClienteDataGridViewTextBoxColumn.HeaderText = "Devolucao2Cliente"
        Me.Devolucao2ClienteDataGridViewTextBoxColumn.Name = "Devolucao2ClienteDataGridViewTextBoxColumn"
        Me.Devolucao2ClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RepresentacaoClienteDataGridViewTextBoxColumn
        '
        Me.RepresentacaoClienteDataGridViewTextBoxColumn.DataPropertyName = "RepresentacaoCliente"
        Me.RepresentacaoClienteDataGridViewTextBoxColumn.HeaderText = "RepresentacaoCliente"
        Me.RepresentacaoClienteDataGridViewTextBoxColumn.Name = "RepresentacaoClienteDataGridViewTextBoxColumn"
        Me.RepresentacaoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ImagemClienteDataGridViewImageColumn
        '
        Me.ImagemClienteDataGridViewImageColumn.DataPropertyName = "ImagemCliente"
        Me.ImagemClienteDataGridViewImageColumn.HeaderText = "ImagemCliente"
        Me.ImagemClienteDataGridViewImageColumn.Name = "ImagemClienteDataGridViewImageColumn"
        Me.ImagemClienteDataGridViewImageColumn.ReadOnly = True
        '
        'LiberadoClienteDataGridViewCheckBoxColumn
        '
        Me.LiberadoClienteDataGridViewCheckBoxColumn.DataPropertyName = "LiberadoCliente"
        Me.LiberadoClienteDataGridViewCheckBoxColumn.HeaderText = "LiberadoCliente"
        Me.LiberadoClienteDataGridViewCheckBoxColumn.Name = "LiberadoClienteDataGridViewCheckBoxColumn"
        Me.LiberadoClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn
        '
        Me.BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn.DataPropertyName = "BloqueadoPorAtrazoCliente"
        Me.BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn.HeaderText = "BloqueadoPorAtrazoCliente"
        Me.BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn.Name = "BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn"
        Me.BloqueadoPorAtrazoClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn
        '
        Me.BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn.DataPropertyName = "BloqueadoPorAnalizeDeCreditoCliente"
        Me.BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn.HeaderText = "BloqueadoPorAnalizeDeCreditoCliente"
        Me.BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn.Name = "BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn"
        Me.BloqueadoPorAnalizeDeCreditoClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn
        '
        Me.BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn.DataPropertyName = "BloqueadoPorCriterioDaGerenciaCliente"
        Me.BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn.HeaderText = "BloqueadoPorCriterioDaGerenciaCliente"
        Me.BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn.Name = "BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn"
        Me.BloqueadoPorCriterioDaGerenciaClienteDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'DiasPagMensalClienteDataGridViewTextBoxColumn
        '
        Me.DiasPagMensalClienteDataGridViewTextBoxColumn.DataPropertyName = "DiasPagMensalCliente"
        Me.DiasPagMensalClienteDataGridViewTextBoxColumn.HeaderText = "DiasPagMensalCliente"
        Me.DiasPagMensalClienteDataGridViewTextBoxColumn.Name = "DiasPagMensalClienteDataGridViewTextBoxColumn"
        Me.DiasPagMensalClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DiasPagVencimentoClienteDataGridViewTextBoxColumn
        '
        Me.DiasPagVencimentoClienteDataGridViewTextBoxColumn.DataPropertyName = "DiasPagVencimentoCliente"
        Me.DiasPagVencimentoClienteDataGridViewTextBoxColumn.HeaderText = "DiasPagVencimentoCliente"
        Me.DiasPagVencimentoClienteDataGridViewTextBoxColumn.Name = "DiasPagVencimentoClienteDataGridViewTextBoxColumn"
        Me.DiasPagVencimentoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CaminhoDaImagemClienteDataGridViewTextBoxColumn
        '
        Me.CaminhoDaImagemClienteDataGridViewTextBoxColumn.DataPropertyName = "CaminhoDaImagemCliente"
        Me.CaminhoDaImagemClienteDataGridViewTextBoxColumn.HeaderText = "CaminhoDaImagemCliente"
        Me.CaminhoDaImagemClienteDataGridViewTextBoxColumn.Name = "CaminhoDaImagemClienteDataGridViewTextBoxColumn"
        Me.CaminhoDaImagemClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ConjugueSocioClienteDataGridViewTextBoxColumn
        '
        Me.ConjugueSocioClienteDataGridViewTextBoxColumn.DataPropertyName = "ConjugueSocioCliente"
        Me.ConjugueSocioClienteDataGridViewTextBoxColumn.HeaderText = "ConjugueSocioCliente"
        Me.ConjugueSocioClienteDataGridViewTextBoxColumn.Name = "ConjugueSocioClienteDataGridViewTextBoxColumn"
        Me.ConjugueSocioClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PedidoVendaClienteDataGridViewTextBoxColumn
        '
        Me.PedidoVendaClienteDataGridViewTextBoxColumn.DataPropertyName = "PedidoVendaCliente"
        Me.PedidoVendaClienteDataGridViewTextBoxColumn.HeaderText = "PedidoVendaCliente"
        Me.PedidoVendaClienteDataGridViewTextBoxColumn.Name = "PedidoVendaClienteDataGridViewTextBoxColumn"
        Me.PedidoVendaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContratoFichaClienteDataGridViewTextBoxColumn
        '
        Me.ContratoFichaClienteDataGridViewTextBoxColumn.DataPropertyName = "ContratoFichaCliente"
        Me.ContratoFichaClienteDataGridViewTextBoxColumn.HeaderText = "ContratoFichaCliente"
        Me.ContratoFichaClienteDataGridViewTextBoxColumn.Name = "ContratoFichaClienteDataGridViewTextBoxColumn"
        Me.ContratoFichaClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValorVencidoClienteDataGridViewTextBoxColumn
        '
        Me.ValorVencidoClienteDataGridViewTextBoxColumn.DataPropertyName = "ValorVencidoCliente"
        Me.ValorVencidoClienteDataGridViewTextBoxColumn.HeaderText = "ValorVencidoCliente"
        Me.ValorVencidoClienteDataGridViewTextBoxColumn.Name = "ValorVencidoClienteDataGridViewTextBoxColumn"
        Me.ValorVencidoClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MarcClienteDataGridViewTextBoxColumn
        '
        Me.MarcClienteDataGridViewTextBoxColumn.DataPropertyName = "MarcCliente"
        Me.MarcClienteDataGridViewTextBoxColumn.HeaderText = "MarcCliente"
        Me.MarcClienteDataGridViewTextBoxColumn.Name = "MarcClienteDataGridViewTextBoxColumn"
        Me.MarcClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TAB_RECEBERTableAdapter
        '
        Me.TAB_RECEBERTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TAB_RECEBERTableAdapter = Me.TAB_RECEBERTableAdapter
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_CLIENTETableAdapter
        '
        Me.TAB_CLIENTETableAdapter.ClearBeforeFill = True
        '
        'TAB_HAVER_RECTableAdapter
        '
        Me.TAB_HAVER_RECTableAdapter.ClearBeforeFill = True
        '
        'TabReceber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 680)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TAB_CLIENTEDataGridView)
        Me.Controls.Add(Me.TAB_HAVER_RECDataGridView)
        Me.Controls.Add(Me.TAB_RECEBERDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "TabReceber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TabReceber"
        Me.TopMost = True
        CType(Me.TAB_RECEBERDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_RECEBERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_HAVER_RECDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_HAVER_RECBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CLIENTEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
