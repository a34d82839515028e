Partial Class FrmConfigNFe
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvarConfiguraçãoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxAmbiente = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxUF = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxModelo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxTipoEmissao = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBoxSerie = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBoxSerieContigencia = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxNumNFceEmitido = New System.Windows.Forms.TextBox()
        Me.LabelCSC = New System.Windows.Forms.Label()
        Me.ComboBoxCSC = New System.Windows.Forms.ComboBox()
        Me.LabelAutorizacao = New System.Windows.Forms.Label()
        Me.ComboBoxAutorizador = New System.Windows.Forms.ComboBox()
        Me.LabelRetAutoriza = New System.Windows.Forms.Label()
        Me.ComboBoxRetAutorizador = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBoxConsultaURL = New System.Windows.Forms.ComboBox()
        Me.LabelCasasDecimais = New System.Windows.Forms.Label()
        Me.ComboBoxCasasDec = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LabelCdecima1 = New System.Windows.Forms.Label()
        Me.LabelCdecimal2 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBoxCertificado = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxSenhaCert = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxSerialNumber = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ImprimirDanfeDoPdfRadioButton = New System.Windows.Forms.RadioButton()
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxpermitirAlterarStatusNFe = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBoxTeclaFinalizar = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ComboBoxLeitora = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxTipoPedido = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox1Linhas = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBoxFimDoc = New System.Windows.Forms.TextBox()
        Me.CheckBoxAbilitaAlterPreco = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFiltrarItensConsulta = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPedirVendedorFinalizarVenda = New System.Windows.Forms.CheckBox()
        Me.CheckBoxImprressaoMod = New System.Windows.Forms.CheckBox()
        Me.CheckBoxImpressaoGenerica = New System.Windows.Forms.CheckBox()
        Me.CheckBoxImpressaoPersonalizada = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGaveta = New System.Windows.Forms.CheckBox()
        Me.CheckBox1Detalhado = New System.Windows.Forms.CheckBox()
        Me.CheckBox1Diversos = New System.Windows.Forms.CheckBox()
        Me.CheckBox1AcusarVendaSemLancarSup = New System.Windows.Forms.CheckBox()
        Me.CheckBox1AtualizaControlePeloNome = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRepararDadosIncializar = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox1Cartao = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBoxCrediario = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox1TaxaOutros = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonCalcularDaTabelaNCM = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCalcumaTribManua = New System.Windows.Forms.RadioButton()
        Me.CheckBoxbasecalcAutomatico = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonMunicipal = New System.Windows.Forms.RadioButton()
        Me.RadioButtonEstadual = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNacionalFederal = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImportadosFederal = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtSeuEmail = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtDestinatarioEmail = New System.Windows.Forms.TextBox()
        Me.PanelAssunto = New System.Windows.Forms.Panel()
        Me.LabelAssunto = New System.Windows.Forms.Label()
        Me.TxtAssunto = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBoxDiasdoEnvioEmail = New System.Windows.Forms.ComboBox()
        Me.EnvioEmailAutomatico = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEmailArquivosEnviados = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtSmtpAutenticacao = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxPorta = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtEmailAutenticacao = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtSenhaAutenticacao = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBoxSSL = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RadioButton1Sicredi = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonBrasil = New System.Windows.Forms.RadioButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonSantander = New System.Windows.Forms.RadioButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioPixBtstatico = New System.Windows.Forms.RadioButton()
        Me.RadioBtDinamico = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TxtDevAplicationKey = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TxtClienteIdCredencOAuth = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TxtClienteSecret = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox1Tempo = New System.Windows.Forms.TextBox()
        Me.CheckBox1PermiteCancel = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonSalvar = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelAssunto.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem1, Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(844, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'ARQUIVOToolStripMenuItem1
        '
        Me.ARQUIVOToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvarConfiguraçãoToolStripMenuItem1, Me.SairToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem1.Name = "ARQUIVOToolStripMenuItem1"
        Me.ARQUIVOToolStripMenuItem1.Size = New System.Drawing.Size(64, 20)
        Me.ARQUIVOToolStripMenuItem1.Text = "ARQUIVO"
        '
        'SalvarConfiguraçãoToolStripMenuItem1
        '
        Me.SalvarConfiguraçãoToolStripMenuItem1.Name = "SalvarConfiguraçãoToolStripMenuItem1"
        Me.SalvarConfiguraçãoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SalvarConfiguraçãoToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.SalvarConfiguraçãoToolStripMenuItem1.Text = "Salvar Configuração"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "ARQUIVO"
        Me.ARQUIVOToolStripMenuItem.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(844, 40)
        Me.Panel4.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "CONFIGURAÇÕES DO SISTEMA"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 598)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(844, 22)
        Me.StatusStrip1.TabIndex = 2
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 70)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(828, 478)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(820, 450)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "NFC-e / Certificado"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.CheckBoxAbilitaAlterPreco)
        Me.TabPage2.Controls.Add(Me.CheckBoxFiltrarItensConsulta)
        Me.TabPage2.Controls.Add(Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA)
        Me.TabPage2.Controls.Add(Me.CheckBoxPedirVendedorFinalizarVenda)
        Me.TabPage2.Controls.Add(Me.CheckBoxImprressaoMod)
        Me.TabPage2.Controls.Add(Me.CheckBoxImpressaoGenerica)
        Me.TabPage2.Controls.Add(Me.CheckBoxImpressaoPersonalizada)
        Me.TabPage2.Controls.Add(Me.CheckBoxGaveta)
        Me.TabPage2.Controls.Add(Me.CheckBox1Detalhado)
        Me.TabPage2.Controls.Add(Me.CheckBox1Diversos)
        Me.TabPage2.Controls.Add(Me.CheckBox1AcusarVendaSemLancarSup)
        Me.TabPage2.Controls.Add(Me.CheckBox1AtualizaControlePeloNome)
        Me.TabPage2.Controls.Add(Me.CheckBoxRepararDadosIncializar)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.TextBox1Cartao)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.TextBoxCrediario)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.TextBox1TaxaOutros)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(820, 450)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PDV / Impressão"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(820, 450)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "E-mail"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.RadioButton1Sicredi)
        Me.TabPage4.Controls.Add(Me.PictureBox2)
        Me.TabPage4.Controls.Add(Me.RadioButtonBrasil)
        Me.TabPage4.Controls.Add(Me.PictureBox3)
        Me.TabPage4.Controls.Add(Me.RadioButtonSantander)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.RadioButton3)
        Me.TabPage4.Controls.Add(Me.PictureBox5)
        Me.TabPage4.Controls.Add(Me.RadioButton4)
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.TxtDevAplicationKey)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.TxtClienteIdCredencOAuth)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.TxtClienteSecret)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.TextBox1Tempo)
        Me.TabPage4.Controls.Add(Me.CheckBox1PermiteCancel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(820, 450)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "PIX"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBoxAmbiente)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBoxUF)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBoxModelo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTipoEmissao)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.ComboBoxSerie)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.ComboBoxSerieContigencia)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.TextBoxNumNFceEmitido)
        Me.GroupBox1.Controls.Add(Me.LabelCSC)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCSC)
        Me.GroupBox1.Controls.Add(Me.LabelAutorizacao)
        Me.GroupBox1.Controls.Add(Me.ComboBoxAutorizador)
        Me.GroupBox1.Controls.Add(Me.LabelRetAutoriza)
        Me.GroupBox1.Controls.Add(Me.ComboBoxRetAutorizador)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.ComboBoxConsultaURL)
        Me.GroupBox1.Controls.Add(Me.LabelCasasDecimais)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCasasDec)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.LabelCdecima1)
        Me.GroupBox1.Controls.Add(Me.LabelCdecimal2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(804, 262)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "NFC-e"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ambiente"
        '
        'ComboBoxAmbiente
        '
        Me.ComboBoxAmbiente.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBoxAmbiente.FormattingEnabled = True
        Me.ComboBoxAmbiente.Location = New System.Drawing.Point(134, 22)
        Me.ComboBoxAmbiente.Name = "ComboBoxAmbiente"
        Me.ComboBoxAmbiente.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxAmbiente.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(274, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "UF / Município"
        '
        'ComboBoxUF
        '
        Me.ComboBoxUF.Items.AddRange(New Object() {"15", "1507953"})
        Me.ComboBoxUF.FormattingEnabled = True
        Me.ComboBoxUF.Location = New System.Drawing.Point(398, 22)
        Me.ComboBoxUF.Name = "ComboBoxUF"
        Me.ComboBoxUF.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxUF.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(538, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Modelo"
        '
        'ComboBoxModelo
        '
        Me.ComboBoxModelo.Items.AddRange(New Object() {"65", "55"})
        Me.ComboBoxModelo.FormattingEnabled = True
        Me.ComboBoxModelo.Location = New System.Drawing.Point(662, 22)
        Me.ComboBoxModelo.Name = "ComboBoxModelo"
        Me.ComboBoxModelo.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxModelo.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Tipo Emissão"
        '
        'ComboBoxTipoEmissao
        '
        Me.ComboBoxTipoEmissao.Items.AddRange(New Object() {"1", "9"})
        Me.ComboBoxTipoEmissao.FormattingEnabled = True
        Me.ComboBoxTipoEmissao.Location = New System.Drawing.Point(134, 52)
        Me.ComboBoxTipoEmissao.Name = "ComboBoxTipoEmissao"
        Me.ComboBoxTipoEmissao.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxTipoEmissao.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(274, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Série"
        '
        'ComboBoxSerie
        '
        Me.ComboBoxSerie.Items.AddRange(New Object() {"1"})
        Me.ComboBoxSerie.FormattingEnabled = True
        Me.ComboBoxSerie.Location = New System.Drawing.Point(398, 52)
        Me.ComboBoxSerie.Name = "ComboBoxSerie"
        Me.ComboBoxSerie.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxSerie.TabIndex = 9
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(538, 55)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Série Contingência"
        '
        'ComboBoxSerieContigencia
        '
        Me.ComboBoxSerieContigencia.Items.AddRange(New Object() {"999"})
        Me.ComboBoxSerieContigencia.FormattingEnabled = True
        Me.ComboBoxSerieContigencia.Location = New System.Drawing.Point(662, 52)
        Me.ComboBoxSerieContigencia.Name = "ComboBoxSerieContigencia"
        Me.ComboBoxSerieContigencia.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxSerieContigencia.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 85)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Nº NFC-e emitida"
        '
        'TextBoxNumNFceEmitido
        '
        Me.TextBoxNumNFceEmitido.Location = New System.Drawing.Point(134, 82)
        Me.TextBoxNumNFceEmitido.Name = "TextBoxNumNFceEmitido"
        Me.TextBoxNumNFceEmitido.Size = New System.Drawing.Size(130, 23)
        Me.TextBoxNumNFceEmitido.TabIndex = 13
        '
        'LabelCSC
        '
        Me.LabelCSC.AutoSize = True
        Me.LabelCSC.Location = New System.Drawing.Point(274, 85)
        Me.LabelCSC.Name = "LabelCSC"
        Me.LabelCSC.TabIndex = 14
        Me.LabelCSC.Text = "CSC"
        '
        'ComboBoxCSC
        '
        Me.ComboBoxCSC.FormattingEnabled = True
        Me.ComboBoxCSC.Location = New System.Drawing.Point(398, 82)
        Me.ComboBoxCSC.Name = "ComboBoxCSC"
        Me.ComboBoxCSC.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxCSC.TabIndex = 15
        '
        'LabelAutorizacao
        '
        Me.LabelAutorizacao.AutoSize = True
        Me.LabelAutorizacao.Location = New System.Drawing.Point(10, 119)
        Me.LabelAutorizacao.Name = "LabelAutorizacao"
        Me.LabelAutorizacao.TabIndex = 16
        Me.LabelAutorizacao.Text = "Autorização"
        '
        'ComboBoxAutorizador
        '
        Me.ComboBoxAutorizador.FormattingEnabled = True
        Me.ComboBoxAutorizador.Location = New System.Drawing.Point(134, 116)
        Me.ComboBoxAutorizador.Name = "ComboBoxAutorizador"
        Me.ComboBoxAutorizador.Size = New System.Drawing.Size(660, 23)
        Me.ComboBoxAutorizador.TabIndex = 17
        '
        'LabelRetAutoriza
        '
        Me.LabelRetAutoriza.AutoSize = True
        Me.LabelRetAutoriza.Location = New System.Drawing.Point(10, 149)
        Me.LabelRetAutoriza.Name = "LabelRetAutoriza"
        Me.LabelRetAutoriza.TabIndex = 18
        Me.LabelRetAutoriza.Text = "Ret. Autorização"
        '
        'ComboBoxRetAutorizador
        '
        Me.ComboBoxRetAutorizador.FormattingEnabled = True
        Me.ComboBoxRetAutorizador.Location = New System.Drawing.Point(134, 146)
        Me.ComboBoxRetAutorizador.Name = "ComboBoxRetAutorizador"
        Me.ComboBoxRetAutorizador.Size = New System.Drawing.Size(660, 23)
        Me.ComboBoxRetAutorizador.TabIndex = 19
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 179)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "URL Consulta"
        '
        'ComboBoxConsultaURL
        '
        Me.ComboBoxConsultaURL.FormattingEnabled = True
        Me.ComboBoxConsultaURL.Location = New System.Drawing.Point(134, 176)
        Me.ComboBoxConsultaURL.Name = "ComboBoxConsultaURL"
        Me.ComboBoxConsultaURL.Size = New System.Drawing.Size(660, 23)
        Me.ComboBoxConsultaURL.TabIndex = 21
        '
        'LabelCasasDecimais
        '
        Me.LabelCasasDecimais.AutoSize = True
        Me.LabelCasasDecimais.Location = New System.Drawing.Point(10, 213)
        Me.LabelCasasDecimais.Name = "LabelCasasDecimais"
        Me.LabelCasasDecimais.TabIndex = 22
        Me.LabelCasasDecimais.Text = "Casas decimais"
        '
        'ComboBoxCasasDec
        '
        Me.ComboBoxCasasDec.Items.AddRange(New Object() {"2", "3"})
        Me.ComboBoxCasasDec.FormattingEnabled = True
        Me.ComboBoxCasasDec.Location = New System.Drawing.Point(134, 210)
        Me.ComboBoxCasasDec.Name = "ComboBoxCasasDec"
        Me.ComboBoxCasasDec.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxCasasDec.TabIndex = 23
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(274, 213)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Versão"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"4.00"})
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(398, 210)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(130, 23)
        Me.ComboBox2.TabIndex = 25
        '
        'LabelCdecima1
        '
        Me.LabelCdecima1.AutoSize = True
        Me.LabelCdecima1.Location = New System.Drawing.Point(540, 206)
        Me.LabelCdecima1.Name = "LabelCdecima1"
        Me.LabelCdecima1.TabIndex = 26
        Me.LabelCdecima1.Text = "Quantidade e valor unitário"
        '
        'LabelCdecimal2
        '
        Me.LabelCdecimal2.AutoSize = True
        Me.LabelCdecimal2.Location = New System.Drawing.Point(540, 226)
        Me.LabelCdecimal2.Name = "LabelCdecimal2"
        Me.LabelCdecimal2.TabIndex = 27
        Me.LabelCdecimal2.Text = "no XML da NFC-e"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.ComboBoxCertificado)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.TextBoxSenhaCert)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.TextBoxSerialNumber)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 274)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(520, 140)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.Text = "Certificado Digital"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Certificado"
        '
        'ComboBoxCertificado
        '
        Me.ComboBoxCertificado.DisplayMember = "Subject"
        Me.ComboBoxCertificado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCertificado.FormattingEnabled = True
        Me.ComboBoxCertificado.Location = New System.Drawing.Point(110, 22)
        Me.ComboBoxCertificado.Name = "ComboBoxCertificado"
        Me.ComboBoxCertificado.Size = New System.Drawing.Size(400, 23)
        Me.ComboBoxCertificado.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Senha"
        '
        'TextBoxSenhaCert
        '
        Me.TextBoxSenhaCert.Location = New System.Drawing.Point(110, 56)
        Me.TextBoxSenhaCert.Name = "TextBoxSenhaCert"
        Me.TextBoxSenhaCert.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxSenhaCert.Size = New System.Drawing.Size(400, 23)
        Me.TextBoxSenhaCert.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 93)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Nº de série"
        '
        'TextBoxSerialNumber
        '
        Me.TextBoxSerialNumber.Location = New System.Drawing.Point(110, 90)
        Me.TextBoxSerialNumber.Name = "TextBoxSerialNumber"
        Me.TextBoxSerialNumber.Size = New System.Drawing.Size(400, 23)
        Me.TextBoxSerialNumber.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ImprimirDanfeDoPdfRadioButton)
        Me.GroupBox2.Controls.Add(Me.ImprimeDanfeDoXmlDoSistemaRadioButton)
        Me.GroupBox2.Location = New System.Drawing.Point(534, 274)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(278, 80)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "DANFE"
        '
        'ImprimirDanfeDoPdfRadioButton
        '
        Me.ImprimirDanfeDoPdfRadioButton.AutoSize = True
        Me.ImprimirDanfeDoPdfRadioButton.Location = New System.Drawing.Point(10, 22)
        Me.ImprimirDanfeDoPdfRadioButton.Name = "ImprimirDanfeDoPdfRadioButton"
        Me.ImprimirDanfeDoPdfRadioButton.TabIndex = 0
        Me.ImprimirDanfeDoPdfRadioButton.Text = "Imprimir DANFE do PDF"
        Me.ImprimirDanfeDoPdfRadioButton.UseVisualStyleBackColor = True
        '
        'ImprimeDanfeDoXmlDoSistemaRadioButton
        '
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.AutoSize = True
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.Checked = True
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.Location = New System.Drawing.Point(10, 48)
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.Name = "ImprimeDanfeDoXmlDoSistemaRadioButton"
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.TabIndex = 1
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.TabStop = True
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.Text = "Imprimir DANFE do XML do sistema"
        Me.ImprimeDanfeDoXmlDoSistemaRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBoxpermitirAlterarStatusNFe)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Location = New System.Drawing.Point(534, 358)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(278, 64)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.Text = "NF-e"
        '
        'CheckBoxpermitirAlterarStatusNFe
        '
        Me.CheckBoxpermitirAlterarStatusNFe.AutoSize = True
        Me.CheckBoxpermitirAlterarStatusNFe.Location = New System.Drawing.Point(10, 22)
        Me.CheckBoxpermitirAlterarStatusNFe.Name = "CheckBoxpermitirAlterarStatusNFe"
        Me.CheckBoxpermitirAlterarStatusNFe.TabIndex = 0
        Me.CheckBoxpermitirAlterarStatusNFe.Text = "Permitir alterar status da NF-e"
        Me.CheckBoxpermitirAlterarStatusNFe.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "(consulta de notas)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.ComboBoxTeclaFinalizar)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.ComboBoxLeitora)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.ComboBoxTipoPedido)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.TextBox1Linhas)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.TextBoxFimDoc)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(804, 120)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.Text = "PDV"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Tecla Finalizar"
        '
        'ComboBoxTeclaFinalizar
        '
        Me.ComboBoxTeclaFinalizar.Items.AddRange(New Object() {"F10", "F2"})
        Me.ComboBoxTeclaFinalizar.FormattingEnabled = True
        Me.ComboBoxTeclaFinalizar.Location = New System.Drawing.Point(120, 22)
        Me.ComboBoxTeclaFinalizar.Name = "ComboBoxTeclaFinalizar"
        Me.ComboBoxTeclaFinalizar.Size = New System.Drawing.Size(140, 23)
        Me.ComboBoxTeclaFinalizar.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(274, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Leitora"
        '
        'ComboBoxLeitora
        '
        Me.ComboBoxLeitora.Items.AddRange(New Object() {"NORMAL", "AVANÇADA", "ESTRANHEIRO"})
        Me.ComboBoxLeitora.FormattingEnabled = True
        Me.ComboBoxLeitora.Location = New System.Drawing.Point(384, 22)
        Me.ComboBoxLeitora.Name = "ComboBoxLeitora"
        Me.ComboBoxLeitora.Size = New System.Drawing.Size(140, 23)
        Me.ComboBoxLeitora.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(538, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Tipo de Pedido"
        '
        'ComboBoxTipoPedido
        '
        Me.ComboBoxTipoPedido.Items.AddRange(New Object() {"VENDA", "ORCAMENTO"})
        Me.ComboBoxTipoPedido.FormattingEnabled = True
        Me.ComboBoxTipoPedido.Location = New System.Drawing.Point(648, 22)
        Me.ComboBoxTipoPedido.Name = "ComboBoxTipoPedido"
        Me.ComboBoxTipoPedido.Size = New System.Drawing.Size(140, 23)
        Me.ComboBoxTipoPedido.TabIndex = 5
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 55)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Fonte Emitente"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(120, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(140, 23)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.Text = "Clique para escolher a fonte"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(274, 55)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Espaço Linhas"
        '
        'TextBox1Linhas
        '
        Me.TextBox1Linhas.Location = New System.Drawing.Point(384, 52)
        Me.TextBox1Linhas.Name = "TextBox1Linhas"
        Me.TextBox1Linhas.Size = New System.Drawing.Size(140, 23)
        Me.TextBox1Linhas.TabIndex = 9
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(538, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Fim do Doc."
        '
        'TextBoxFimDoc
        '
        Me.TextBoxFimDoc.Location = New System.Drawing.Point(648, 52)
        Me.TextBoxFimDoc.Name = "TextBoxFimDoc"
        Me.TextBoxFimDoc.Size = New System.Drawing.Size(140, 23)
        Me.TextBoxFimDoc.TabIndex = 11
        '
        'CheckBoxAbilitaAlterPreco
        '
        Me.CheckBoxAbilitaAlterPreco.AutoSize = True
        Me.CheckBoxAbilitaAlterPreco.Location = New System.Drawing.Point(14, 134)
        Me.CheckBoxAbilitaAlterPreco.Name = "CheckBoxAbilitaAlterPreco"
        Me.CheckBoxAbilitaAlterPreco.TabIndex = 1
        Me.CheckBoxAbilitaAlterPreco.Text = "Habilita alterar qtd/preço"
        Me.CheckBoxAbilitaAlterPreco.UseVisualStyleBackColor = True
        '
        'CheckBoxFiltrarItensConsulta
        '
        Me.CheckBoxFiltrarItensConsulta.AutoSize = True
        Me.CheckBoxFiltrarItensConsulta.Location = New System.Drawing.Point(282, 134)
        Me.CheckBoxFiltrarItensConsulta.Name = "CheckBoxFiltrarItensConsulta"
        Me.CheckBoxFiltrarItensConsulta.TabIndex = 2
        Me.CheckBoxFiltrarItensConsulta.Text = "Filtrar itens na consulta"
        Me.CheckBoxFiltrarItensConsulta.UseVisualStyleBackColor = True
        '
        'CheckBoxGRAVARVENDANAQUEDADEENERGIA
        '
        Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA.AutoSize = True
        Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA.Location = New System.Drawing.Point(550, 134)
        Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA.Name = "CheckBoxGRAVARVENDANAQUEDADEENERGIA"
        Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA.TabIndex = 3
        Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA.Text = "Gravar venda na queda de energia"
        Me.CheckBoxGRAVARVENDANAQUEDADEENERGIA.UseVisualStyleBackColor = True
        '
        'CheckBoxPedirVendedorFinalizarVenda
        '
        Me.CheckBoxPedirVendedorFinalizarVenda.AutoSize = True
        Me.CheckBoxPedirVendedorFinalizarVenda.Location = New System.Drawing.Point(14, 160)
        Me.CheckBoxPedirVendedorFinalizarVenda.Name = "CheckBoxPedirVendedorFinalizarVenda"
        Me.CheckBoxPedirVendedorFinalizarVenda.TabIndex = 4
        Me.CheckBoxPedirVendedorFinalizarVenda.Text = "Pedir vendedor ao finalizar"
        Me.CheckBoxPedirVendedorFinalizarVenda.UseVisualStyleBackColor = True
        '
        'CheckBoxImprressaoMod
        '
        Me.CheckBoxImprressaoMod.AutoSize = True
        Me.CheckBoxImprressaoMod.Location = New System.Drawing.Point(282, 160)
        Me.CheckBoxImprressaoMod.Name = "CheckBoxImprressaoMod"
        Me.CheckBoxImprressaoMod.TabIndex = 5
        Me.CheckBoxImprressaoMod.Text = "Imprimir sem visualizar"
        Me.CheckBoxImprressaoMod.UseVisualStyleBackColor = True
        '
        'CheckBoxImpressaoGenerica
        '
        Me.CheckBoxImpressaoGenerica.AutoSize = True
        Me.CheckBoxImpressaoGenerica.Location = New System.Drawing.Point(550, 160)
        Me.CheckBoxImpressaoGenerica.Name = "CheckBoxImpressaoGenerica"
        Me.CheckBoxImpressaoGenerica.TabIndex = 6
        Me.CheckBoxImpressaoGenerica.Text = "Impressão genérica"
        Me.CheckBoxImpressaoGenerica.UseVisualStyleBackColor = True
        '
        'CheckBoxImpressaoPersonalizada
        '
        Me.CheckBoxImpressaoPersonalizada.AutoSize = True
        Me.CheckBoxImpressaoPersonalizada.Location = New System.Drawing.Point(14, 186)
        Me.CheckBoxImpressaoPersonalizada.Name = "CheckBoxImpressaoPersonalizada"
        Me.CheckBoxImpressaoPersonalizada.TabIndex = 7
        Me.CheckBoxImpressaoPersonalizada.Text = "Impressão personalizada"
        Me.CheckBoxImpressaoPersonalizada.UseVisualStyleBackColor = True
        '
        'CheckBoxGaveta
        '
        Me.CheckBoxGaveta.AutoSize = True
        Me.CheckBoxGaveta.Location = New System.Drawing.Point(282, 186)
        Me.CheckBoxGaveta.Name = "CheckBoxGaveta"
        Me.CheckBoxGaveta.TabIndex = 8
        Me.CheckBoxGaveta.Text = "Abrir gaveta"
        Me.CheckBoxGaveta.UseVisualStyleBackColor = True
        '
        'CheckBox1Detalhado
        '
        Me.CheckBox1Detalhado.AutoSize = True
        Me.CheckBox1Detalhado.Location = New System.Drawing.Point(550, 186)
        Me.CheckBox1Detalhado.Name = "CheckBox1Detalhado"
        Me.CheckBox1Detalhado.TabIndex = 9
        Me.CheckBox1Detalhado.Text = "Impressão detalhada"
        Me.CheckBox1Detalhado.UseVisualStyleBackColor = True
        '
        'CheckBox1Diversos
        '
        Me.CheckBox1Diversos.AutoSize = True
        Me.CheckBox1Diversos.Location = New System.Drawing.Point(14, 212)
        Me.CheckBox1Diversos.Name = "CheckBox1Diversos"
        Me.CheckBox1Diversos.TabIndex = 10
        Me.CheckBox1Diversos.Text = "Habilita item diversos"
        Me.CheckBox1Diversos.UseVisualStyleBackColor = True
        '
        'CheckBox1AcusarVendaSemLancarSup
        '
        Me.CheckBox1AcusarVendaSemLancarSup.AutoSize = True
        Me.CheckBox1AcusarVendaSemLancarSup.Location = New System.Drawing.Point(282, 212)
        Me.CheckBox1AcusarVendaSemLancarSup.Name = "CheckBox1AcusarVendaSemLancarSup"
        Me.CheckBox1AcusarVendaSemLancarSup.TabIndex = 11
        Me.CheckBox1AcusarVendaSemLancarSup.Text = "Acusar venda sem abertura do caixa"
        Me.CheckBox1AcusarVendaSemLancarSup.UseVisualStyleBackColor = True
        '
        'CheckBox1AtualizaControlePeloNome
        '
        Me.CheckBox1AtualizaControlePeloNome.AutoSize = True
        Me.CheckBox1AtualizaControlePeloNome.Location = New System.Drawing.Point(550, 212)
        Me.CheckBox1AtualizaControlePeloNome.Name = "CheckBox1AtualizaControlePeloNome"
        Me.CheckBox1AtualizaControlePeloNome.TabIndex = 12
        Me.CheckBox1AtualizaControlePeloNome.Text = "Atualizar contas a receber pelo nome"
        Me.CheckBox1AtualizaControlePeloNome.UseVisualStyleBackColor = True
        '
        'CheckBoxRepararDadosIncializar
        '
        Me.CheckBoxRepararDadosIncializar.AutoSize = True
        Me.CheckBoxRepararDadosIncializar.Location = New System.Drawing.Point(14, 238)
        Me.CheckBoxRepararDadosIncializar.Name = "CheckBoxRepararDadosIncializar"
        Me.CheckBoxRepararDadosIncializar.TabIndex = 13
        Me.CheckBoxRepararDadosIncializar.Text = "Reparar dados ao inicializar"
        Me.CheckBoxRepararDadosIncializar.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Taxas (%)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(14, 295)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Cartão"
        '
        'TextBox1Cartao
        '
        Me.TextBox1Cartao.Location = New System.Drawing.Point(114, 292)
        Me.TextBox1Cartao.Name = "TextBox1Cartao"
        Me.TextBox1Cartao.Size = New System.Drawing.Size(100, 23)
        Me.TextBox1Cartao.TabIndex = 16
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(278, 295)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "Crediário"
        '
        'TextBoxCrediario
        '
        Me.TextBoxCrediario.Location = New System.Drawing.Point(378, 292)
        Me.TextBoxCrediario.Name = "TextBoxCrediario"
        Me.TextBoxCrediario.Size = New System.Drawing.Size(100, 23)
        Me.TextBoxCrediario.TabIndex = 18
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(542, 295)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 19
        Me.Label34.Text = "Outros"
        '
        'TextBox1TaxaOutros
        '
        Me.TextBox1TaxaOutros.Location = New System.Drawing.Point(642, 292)
        Me.TextBox1TaxaOutros.Name = "TextBox1TaxaOutros"
        Me.TextBox1TaxaOutros.Size = New System.Drawing.Size(100, 23)
        Me.TextBox1TaxaOutros.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 330)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Tributos aproximados"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButtonCalcularDaTabelaNCM)
        Me.GroupBox7.Controls.Add(Me.RadioButtonCalcumaTribManua)
        Me.GroupBox7.Controls.Add(Me.CheckBoxbasecalcAutomatico)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 350)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(400, 94)
        Me.GroupBox7.TabIndex = 22
        Me.GroupBox7.Text = "Cálculo"
        '
        'RadioButtonCalcularDaTabelaNCM
        '
        Me.RadioButtonCalcularDaTabelaNCM.AutoSize = True
        Me.RadioButtonCalcularDaTabelaNCM.Checked = True
        Me.RadioButtonCalcularDaTabelaNCM.Location = New System.Drawing.Point(10, 22)
        Me.RadioButtonCalcularDaTabelaNCM.Name = "RadioButtonCalcularDaTabelaNCM"
        Me.RadioButtonCalcularDaTabelaNCM.TabIndex = 0
        Me.RadioButtonCalcularDaTabelaNCM.TabStop = True
        Me.RadioButtonCalcularDaTabelaNCM.Text = "Calcular da tabela NCM"
        Me.RadioButtonCalcularDaTabelaNCM.UseVisualStyleBackColor = True
        '
        'RadioButtonCalcumaTribManua
        '
        Me.RadioButtonCalcumaTribManua.AutoSize = True
        Me.RadioButtonCalcumaTribManua.Location = New System.Drawing.Point(200, 22)
        Me.RadioButtonCalcumaTribManua.Name = "RadioButtonCalcumaTribManua"
        Me.RadioButtonCalcumaTribManua.TabIndex = 1
        Me.RadioButtonCalcumaTribManua.Text = "Tributação manual"
        Me.RadioButtonCalcumaTribManua.UseVisualStyleBackColor = True
        '
        'CheckBoxbasecalcAutomatico
        '
        Me.CheckBoxbasecalcAutomatico.AutoSize = True
        Me.CheckBoxbasecalcAutomatico.Location = New System.Drawing.Point(10, 50)
        Me.CheckBoxbasecalcAutomatico.Name = "CheckBoxbasecalcAutomatico"
        Me.CheckBoxbasecalcAutomatico.TabIndex = 2
        Me.CheckBoxbasecalcAutomatico.Text = "Base de cálculo automática"
        Me.CheckBoxbasecalcAutomatico.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "(Lei 12.741/2012)"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButtonMunicipal)
        Me.GroupBox8.Controls.Add(Me.RadioButtonEstadual)
        Me.GroupBox8.Controls.Add(Me.RadioButtonNacionalFederal)
        Me.GroupBox8.Controls.Add(Me.RadioButtonImportadosFederal)
        Me.GroupBox8.Location = New System.Drawing.Point(414, 350)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(398, 94)
        Me.GroupBox8.TabIndex = 23
        Me.GroupBox8.Text = "Alíquota"
        '
        'RadioButtonMunicipal
        '
        Me.RadioButtonMunicipal.AutoSize = True
        Me.RadioButtonMunicipal.Location = New System.Drawing.Point(10, 22)
        Me.RadioButtonMunicipal.Name = "RadioButtonMunicipal"
        Me.RadioButtonMunicipal.TabIndex = 0
        Me.RadioButtonMunicipal.Text = "Municipal"
        Me.RadioButtonMunicipal.UseVisualStyleBackColor = True
        '
        'RadioButtonEstadual
        '
        Me.RadioButtonEstadual.AutoSize = True
        Me.RadioButtonEstadual.Location = New System.Drawing.Point(200, 22)
        Me.RadioButtonEstadual.Name = "RadioButtonEstadual"
        Me.RadioButtonEstadual.TabIndex = 1
        Me.RadioButtonEstadual.Text = "Estadual"
        Me.RadioButtonEstadual.UseVisualStyleBackColor = True
        '
        'RadioButtonNacionalFederal
        '
        Me.RadioButtonNacionalFederal.AutoSize = True
        Me.RadioButtonNacionalFederal.Location = New System.Drawing.Point(10, 50)
        Me.RadioButtonNacionalFederal.Name = "RadioButtonNacionalFederal"
        Me.RadioButtonNacionalFederal.TabIndex = 2
        Me.RadioButtonNacionalFederal.Text = "Nacional Federal"
        Me.RadioButtonNacionalFederal.UseVisualStyleBackColor = True
        '
        'RadioButtonImportadosFederal
        '
        Me.RadioButtonImportadosFederal.AutoSize = True
        Me.RadioButtonImportadosFederal.Location = New System.Drawing.Point(200, 50)
        Me.RadioButtonImportadosFederal.Name = "RadioButtonImportadosFederal"
        Me.RadioButtonImportadosFederal.TabIndex = 3
        Me.RadioButtonImportadosFederal.Text = "Importados Federal"
        Me.RadioButtonImportadosFederal.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.TxtSeuEmail)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TxtDestinatarioEmail)
        Me.GroupBox4.Controls.Add(Me.PanelAssunto)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.ComboBoxDiasdoEnvioEmail)
        Me.GroupBox4.Controls.Add(Me.EnvioEmailAutomatico)
        Me.GroupBox4.Controls.Add(Me.CheckBoxEmailArquivosEnviados)
        Me.GroupBox4.Controls.Add(Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(804, 200)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.Text = "Envio dos arquivos por e-mail"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Os XML emitidos são enviados ao contador pelo e-mail abaixo."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Seu e-mail"
        '
        'TxtSeuEmail
        '
        Me.TxtSeuEmail.Location = New System.Drawing.Point(100, 42)
        Me.TxtSeuEmail.Name = "TxtSeuEmail"
        Me.TxtSeuEmail.Size = New System.Drawing.Size(290, 23)
        Me.TxtSeuEmail.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(406, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Destinatário"
        '
        'TxtDestinatarioEmail
        '
        Me.TxtDestinatarioEmail.Location = New System.Drawing.Point(496, 42)
        Me.TxtDestinatarioEmail.Name = "TxtDestinatarioEmail"
        Me.TxtDestinatarioEmail.Size = New System.Drawing.Size(290, 23)
        Me.TxtDestinatarioEmail.TabIndex = 4
        '
        'PanelAssunto
        '
        Me.PanelAssunto.Controls.Add(Me.LabelAssunto)
        Me.PanelAssunto.Controls.Add(Me.TxtAssunto)
        Me.PanelAssunto.Location = New System.Drawing.Point(6, 74)
        Me.PanelAssunto.Name = "PanelAssunto"
        Me.PanelAssunto.Size = New System.Drawing.Size(790, 30)
        Me.PanelAssunto.TabIndex = 5
        '
        'LabelAssunto
        '
        Me.LabelAssunto.AutoSize = True
        Me.LabelAssunto.Location = New System.Drawing.Point(4, 6)
        Me.LabelAssunto.Name = "LabelAssunto"
        Me.LabelAssunto.TabIndex = 0
        Me.LabelAssunto.Text = "Assunto"
        '
        'TxtAssunto
        '
        Me.TxtAssunto.Location = New System.Drawing.Point(94, 3)
        Me.TxtAssunto.Name = "TxtAssunto"
        Me.TxtAssunto.Size = New System.Drawing.Size(686, 23)
        Me.TxtAssunto.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 113)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Dias do envio"
        '
        'ComboBoxDiasdoEnvioEmail
        '
        Me.ComboBoxDiasdoEnvioEmail.Items.AddRange(New Object() {"1", "5", "10", "15", "20", "25", "30"})
        Me.ComboBoxDiasdoEnvioEmail.FormattingEnabled = True
        Me.ComboBoxDiasdoEnvioEmail.Location = New System.Drawing.Point(100, 110)
        Me.ComboBoxDiasdoEnvioEmail.Name = "ComboBoxDiasdoEnvioEmail"
        Me.ComboBoxDiasdoEnvioEmail.Size = New System.Drawing.Size(80, 23)
        Me.ComboBoxDiasdoEnvioEmail.TabIndex = 7
        '
        'EnvioEmailAutomatico
        '
        Me.EnvioEmailAutomatico.AutoSize = True
        Me.EnvioEmailAutomatico.Location = New System.Drawing.Point(10, 142)
        Me.EnvioEmailAutomatico.Name = "EnvioEmailAutomatico"
        Me.EnvioEmailAutomatico.TabIndex = 8
        Me.EnvioEmailAutomatico.Text = "Envio automático"
        Me.EnvioEmailAutomatico.UseVisualStyleBackColor = True
        '
        'CheckBoxEmailArquivosEnviados
        '
        Me.CheckBoxEmailArquivosEnviados.AutoSize = True
        Me.CheckBoxEmailArquivosEnviados.Location = New System.Drawing.Point(406, 142)
        Me.CheckBoxEmailArquivosEnviados.Name = "CheckBoxEmailArquivosEnviados"
        Me.CheckBoxEmailArquivosEnviados.TabIndex = 9
        Me.CheckBoxEmailArquivosEnviados.Text = "Enviar arquivos já enviados"
        Me.CheckBoxEmailArquivosEnviados.UseVisualStyleBackColor = True
        '
        'CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados
        '
        Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados.AutoSize = True
        Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados.Location = New System.Drawing.Point(10, 168)
        Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados.Name = "CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados"
        Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados.TabIndex = 10
        Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados.Text = "Avisar no início do sistema se os arquivos foram enviados"
        Me.CheckBoxAvisarIniciodoSistemaArquivosdeEmailforamenviados.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.TxtSmtpAutenticacao)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.TextBoxPorta)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.TxtEmailAutenticacao)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.TxtSenhaAutenticacao)
        Me.GroupBox5.Controls.Add(Me.CheckBoxSSL)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 212)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(804, 110)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.Text = "Autenticação"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "SMTP"
        '
        'TxtSmtpAutenticacao
        '
        Me.TxtSmtpAutenticacao.Location = New System.Drawing.Point(100, 22)
        Me.TxtSmtpAutenticacao.Name = "TxtSmtpAutenticacao"
        Me.TxtSmtpAutenticacao.Size = New System.Drawing.Size(290, 23)
        Me.TxtSmtpAutenticacao.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(406, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Porta"
        '
        'TextBoxPorta
        '
        Me.TextBoxPorta.Location = New System.Drawing.Point(496, 22)
        Me.TextBoxPorta.Name = "TextBoxPorta"
        Me.TextBoxPorta.Size = New System.Drawing.Size(290, 23)
        Me.TextBoxPorta.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "E-mail"
        '
        'TxtEmailAutenticacao
        '
        Me.TxtEmailAutenticacao.Location = New System.Drawing.Point(100, 52)
        Me.TxtEmailAutenticacao.Name = "TxtEmailAutenticacao"
        Me.TxtEmailAutenticacao.Size = New System.Drawing.Size(290, 23)
        Me.TxtEmailAutenticacao.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(406, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Senha"
        '
        'TxtSenhaAutenticacao
        '
        Me.TxtSenhaAutenticacao.Location = New System.Drawing.Point(496, 52)
        Me.TxtSenhaAutenticacao.Name = "TxtSenhaAutenticacao"
        Me.TxtSenhaAutenticacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSenhaAutenticacao.Size = New System.Drawing.Size(290, 23)
        Me.TxtSenhaAutenticacao.TabIndex = 7
        '
        'CheckBoxSSL
        '
        Me.CheckBoxSSL.AutoSize = True
        Me.CheckBoxSSL.Location = New System.Drawing.Point(100, 82)
        Me.CheckBoxSSL.Name = "CheckBoxSSL"
        Me.CheckBoxSSL.TabIndex = 8
        Me.CheckBoxSSL.Text = "SSL"
        Me.CheckBoxSSL.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(14, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'RadioButton1Sicredi
        '
        Me.RadioButton1Sicredi.AutoSize = True
        Me.RadioButton1Sicredi.Location = New System.Drawing.Point(14, 64)
        Me.RadioButton1Sicredi.Name = "RadioButton1Sicredi"
        Me.RadioButton1Sicredi.TabIndex = 1
        Me.RadioButton1Sicredi.Text = "Sicredi"
        Me.RadioButton1Sicredi.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(174, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'RadioButtonBrasil
        '
        Me.RadioButtonBrasil.AutoSize = True
        Me.RadioButtonBrasil.Location = New System.Drawing.Point(174, 64)
        Me.RadioButtonBrasil.Name = "RadioButtonBrasil"
        Me.RadioButtonBrasil.TabIndex = 3
        Me.RadioButtonBrasil.Text = "Banco do Brasil"
        Me.RadioButtonBrasil.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(334, 10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'RadioButtonSantander
        '
        Me.RadioButtonSantander.AutoSize = True
        Me.RadioButtonSantander.Location = New System.Drawing.Point(334, 64)
        Me.RadioButtonSantander.Name = "RadioButtonSantander"
        Me.RadioButtonSantander.TabIndex = 5
        Me.RadioButtonSantander.Text = "Santander"
        Me.RadioButtonSantander.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(494, 10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(494, 64)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 7
        Me.RadioButton3.Text = "Outro banco"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(654, 10)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(654, 64)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 9
        Me.RadioButton4.Text = "Nenhum"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioPixBtstatico)
        Me.Panel1.Controls.Add(Me.RadioBtDinamico)
        Me.Panel1.Location = New System.Drawing.Point(10, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 34)
        Me.Panel1.TabIndex = 10
        '
        'RadioPixBtstatico
        '
        Me.RadioPixBtstatico.AutoSize = True
        Me.RadioPixBtstatico.Location = New System.Drawing.Point(4, 7)
        Me.RadioPixBtstatico.Name = "RadioPixBtstatico"
        Me.RadioPixBtstatico.TabIndex = 0
        Me.RadioPixBtstatico.Text = "PIX estático"
        Me.RadioPixBtstatico.UseVisualStyleBackColor = True
        '
        'RadioBtDinamico
        '
        Me.RadioBtDinamico.AutoSize = True
        Me.RadioBtDinamico.Location = New System.Drawing.Point(200, 7)
        Me.RadioBtDinamico.Name = "RadioBtDinamico"
        Me.RadioBtDinamico.TabIndex = 1
        Me.RadioBtDinamico.Text = "PIX dinâmico"
        Me.RadioBtDinamico.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(14, 143)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "Developer Application Key"
        '
        'TxtDevAplicationKey
        '
        Me.TxtDevAplicationKey.Location = New System.Drawing.Point(184, 140)
        Me.TxtDevAplicationKey.Name = "TxtDevAplicationKey"
        Me.TxtDevAplicationKey.Size = New System.Drawing.Size(600, 23)
        Me.TxtDevAplicationKey.TabIndex = 12
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(14, 175)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "Client ID (OAuth)"
        '
        'TxtClienteIdCredencOAuth
        '
        Me.TxtClienteIdCredencOAuth.Location = New System.Drawing.Point(184, 172)
        Me.TxtClienteIdCredencOAuth.Name = "TxtClienteIdCredencOAuth"
        Me.TxtClienteIdCredencOAuth.Size = New System.Drawing.Size(600, 23)
        Me.TxtClienteIdCredencOAuth.TabIndex = 14
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(14, 207)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "Client Secret"
        '
        'TxtClienteSecret
        '
        Me.TxtClienteSecret.Location = New System.Drawing.Point(184, 204)
        Me.TxtClienteSecret.Name = "TxtClienteSecret"
        Me.TxtClienteSecret.Size = New System.Drawing.Size(600, 23)
        Me.TxtClienteSecret.TabIndex = 16
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(14, 239)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Tempo de consulta (ms)"
        '
        'TextBox1Tempo
        '
        Me.TextBox1Tempo.Location = New System.Drawing.Point(184, 236)
        Me.TextBox1Tempo.Name = "TextBox1Tempo"
        Me.TextBox1Tempo.Size = New System.Drawing.Size(600, 23)
        Me.TextBox1Tempo.TabIndex = 18
        '
        'CheckBox1PermiteCancel
        '
        Me.CheckBox1PermiteCancel.AutoSize = True
        Me.CheckBox1PermiteCancel.Location = New System.Drawing.Point(184, 270)
        Me.CheckBox1PermiteCancel.Name = "CheckBox1PermiteCancel"
        Me.CheckBox1PermiteCancel.TabIndex = 19
        Me.CheckBox1PermiteCancel.Text = "Permitir cancelamento remoto"
        Me.CheckBox1PermiteCancel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(12, 556)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(220, 34)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Atualizar Tabelas do Banco"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonSalvar
        '
        Me.ButtonSalvar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSalvar.Location = New System.Drawing.Point(676, 556)
        Me.ButtonSalvar.Name = "ButtonSalvar"
        Me.ButtonSalvar.Size = New System.Drawing.Size(160, 34)
        Me.ButtonSalvar.TabIndex = 5
        Me.ButtonSalvar.Text = "&Salvar"
        Me.ButtonSalvar.UseVisualStyleBackColor = True
        '
        'FrmConfigNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 620)
        Me.Controls.Add(Me.ButtonSalvar)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmConfigNFe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurações"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.PanelAssunto.ResumeLayout(False)
        Me.PanelAssunto.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
