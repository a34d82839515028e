<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TelaUsuario
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ControleUsuarioLabel As System.Windows.Forms.Label
        Dim NivelLabel As System.Windows.Forms.Label
        Dim UsuarioLabel As System.Windows.Forms.Label
        Dim SenhaLabel As System.Windows.Forms.Label
        Dim ImagemLabel As System.Windows.Forms.Label
        Dim DataAcessoUltLabel As System.Windows.Forms.Label
        Dim HoraAcessoUltLabel As System.Windows.Forms.Label
        Dim AcessoEmpresaLabel As System.Windows.Forms.Label
        Dim AcessoFornecedorLabel As System.Windows.Forms.Label
        Dim AcessoClientesLabel As System.Windows.Forms.Label
        Dim AcessoComprasLabel As System.Windows.Forms.Label
        Dim AcessoEstoqueLabel As System.Windows.Forms.Label
        Dim AcessoVendasLabel As System.Windows.Forms.Label
        Dim AcessoReceberLabel As System.Windows.Forms.Label
        Dim AcessoPagarLabel As System.Windows.Forms.Label
        Dim AcessoConfigLabel As System.Windows.Forms.Label
        Dim AcessoLoginLabel As System.Windows.Forms.Label
        Dim AcessoCaixaLabel As System.Windows.Forms.Label
        Dim AcessoWebLabel As System.Windows.Forms.Label
        Dim AcessoAjudaLabel As System.Windows.Forms.Label
        Dim AcessoSairLabel As System.Windows.Forms.Label
        Dim AcessoAtualizarSistemaLabel As System.Windows.Forms.Label
        Dim AcessoLogAcessosLabel As System.Windows.Forms.Label
        Dim AcessoCadVendedoresLabel As System.Windows.Forms.Label
        Dim MarcarTodosLabel As System.Windows.Forms.Label
        Dim DesmarcarTodosLabel As System.Windows.Forms.Label
        Dim CaixaUsuarioLabel As System.Windows.Forms.Label
        Dim OperadorAberCaixa1Label As System.Windows.Forms.Label
        Dim StatusCaixa1Label As System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ControleUsuarioTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_USUARIOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.NivelTextBox = New System.Windows.Forms.TextBox()
        Me.UsuarioComboBox = New System.Windows.Forms.ComboBox()
        Me.SenhaMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.ImagemPictureBox = New System.Windows.Forms.PictureBox()
        Me.DataAcessoUltMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.HoraAcessoUltTextBox = New System.Windows.Forms.TextBox()
        Me.AcessoEmpresaCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoFornecedorCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoClientesCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoComprasCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoEstoqueCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoVendasCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoReceberCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoPagarCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoConfigCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoLoginCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoCaixaCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoWebCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoAjudaCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoSairCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoAtualizarSistemaCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoLogAcessosCheckBox = New System.Windows.Forms.CheckBox()
        Me.AcessoCadVendedoresCheckBox = New System.Windows.Forms.CheckBox()
        Me.MarcarTodosCheckBox = New System.Windows.Forms.CheckBox()
        Me.DesmarcarTodosCheckBox = New System.Windows.Forms.CheckBox()
        Me.CaixaUsuarioTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_USUARIOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_USUARIOSTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_CAIXA1TableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_CAIXA1TableAdapter()
        Me.TAB_USUARIOSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_CAIXA1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OperadorAberCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.StatusCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        ControleUsuarioLabel = New System.Windows.Forms.Label()
        NivelLabel = New System.Windows.Forms.Label()
        UsuarioLabel = New System.Windows.Forms.Label()
        SenhaLabel = New System.Windows.Forms.Label()
        ImagemLabel = New System.Windows.Forms.Label()
        DataAcessoUltLabel = New System.Windows.Forms.Label()
        HoraAcessoUltLabel = New System.Windows.Forms.Label()
        AcessoEmpresaLabel = New System.Windows.Forms.Label()
        AcessoFornecedorLabel = New System.Windows.Forms.Label()
        AcessoClientesLabel = New System.Windows.Forms.Label()
        AcessoComprasLabel = New System.Windows.Forms.Label()
        AcessoEstoqueLabel = New System.Windows.Forms.Label()
        AcessoVendasLabel = New System.Windows.Forms.Label()
        AcessoReceberLabel = New System.Windows.Forms.Label()
        AcessoPagarLabel = New System.Windows.Forms.Label()
        AcessoConfigLabel = New System.Windows.Forms.Label()
        AcessoLoginLabel = New System.Windows.Forms.Label()
        AcessoCaixaLabel = New System.Windows.Forms.Label()
        AcessoWebLabel = New System.Windows.Forms.Label()
        AcessoAjudaLabel = New System.Windows.Forms.Label()
        AcessoSairLabel = New System.Windows.Forms.Label()
        AcessoAtualizarSistemaLabel = New System.Windows.Forms.Label()
        AcessoLogAcessosLabel = New System.Windows.Forms.Label()
        AcessoCadVendedoresLabel = New System.Windows.Forms.Label()
        MarcarTodosLabel = New System.Windows.Forms.Label()
        DesmarcarTodosLabel = New System.Windows.Forms.Label()
        CaixaUsuarioLabel = New System.Windows.Forms.Label()
        OperadorAberCaixa1Label = New System.Windows.Forms.Label()
        StatusCaixa1Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_USUARIOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagemPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_USUARIOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ControleUsuarioLabel
        '
        ControleUsuarioLabel.AutoSize = True
        ControleUsuarioLabel.Location = New System.Drawing.Point(58, 42)
        ControleUsuarioLabel.Name = "ControleUsuarioLabel"
        ControleUsuarioLabel.Size = New System.Drawing.Size(88, 13)
        ControleUsuarioLabel.TabIndex = 0
        ControleUsuarioLabel.Text = "Controle Usuario:"
        '
        'NivelLabel
        '
        NivelLabel.AutoSize = True
        NivelLabel.Location = New System.Drawing.Point(58, 68)
        NivelLabel.Name = "NivelLabel"
        NivelLabel.Size = New System.Drawing.Size(34, 13)
        NivelLabel.TabIndex = 2
        NivelLabel.Text = "Nivel:"
        '
        'UsuarioLabel
        '
        UsuarioLabel.AutoSize = True
        UsuarioLabel.Location = New System.Drawing.Point(58, 94)
        UsuarioLabel.Name = "UsuarioLabel"
        UsuarioLabel.Size = New System.Drawing.Size(46, 13)
        UsuarioLabel.TabIndex = 4
        UsuarioLabel.Text = "Usuario:"
        '
        'SenhaLabel
        '
        SenhaLabel.AutoSize = True
        SenhaLabel.Location = New System.Drawing.Point(58, 121)
        SenhaLabel.Name = "SenhaLabel"
        SenhaLabel.Size = New System.Drawing.Size(41, 13)
        SenhaLabel.TabIndex = 6
        SenhaLabel.Text = "Senha:"
        '
        'ImagemLabel
        '
        ImagemLabel.AutoSize = True
        ImagemLabel.Location = New System.Drawing.Point(58, 144)
        ImagemLabel.Name = "ImagemLabel"
        ImagemLabel.Size = New System.Drawing.Size(47, 13)
        ImagemLabel.TabIndex = 8
        ImagemLabel.Text = "Imagem:"
        '
        'DataAcessoUltLabel
        '
        DataAcessoUltLabel.AutoSize = True
        DataAcessoUltLabel.Location = New System.Drawing.Point(58, 203)
        DataAcessoUltLabel.Name = "DataAcessoUltLabel"
        DataAcessoUltLabel.Size = New System.Drawing.Size(87, 13)
        DataAcessoUltLabel.TabIndex = 10
        DataAcessoUltLabel.Text = "Data Acesso Ult:"
        '
        'HoraAcessoUltLabel
        '
        HoraAcessoUltLabel.AutoSize = True
        HoraAcessoUltLabel.Location = New System.Drawing.Point(58, 229)
        HoraAcessoUltLabel.Name = "HoraAcessoUltLabel"
        HoraAcessoUltLabel.Size = New System.Drawing.Size(87, 13)
        HoraAcessoUltLabel.TabIndex = 12
        HoraAcessoUltLabel.Text = "Hora Acesso Ult:"
        '
        'AcessoEmpresaLabel
        '
        AcessoEmpresaLabel.AutoSize = True
        AcessoEmpresaLabel.Location = New System.Drawing.Point(58, 257)
        AcessoEmpresaLabel.Name = "AcessoEmpresaLabel"
        AcessoEmpresaLabel.Size = New System.Drawing.Size(89, 13)
        AcessoEmpresaLabel.TabIndex = 14
        AcessoEmpresaLabel.Text = "Acesso Empresa:"
        '
        'AcessoFornecedorLabel
        '
        AcessoFornecedorLabel.AutoSize = True
        AcessoFornecedorLabel.Location = New System.Drawing.Point(58, 287)
        AcessoFornecedorLabel.Name = "AcessoFornecedorLabel"
        AcessoFornecedorLabel.Size = New System.Drawing.Size(102, 13)
        AcessoFornecedorLabel.TabIndex = 16
        AcessoFornecedorLabel.Text = "Acesso Fornecedor:"
        '
        'AcessoClientesLabel
        '
        AcessoClientesLabel.AutoSize = True
        AcessoClientesLabel.Location = New System.Drawing.Point(58, 317)
        AcessoClientesLabel.Name = "AcessoClientesLabel"
        AcessoClientesLabel.Size = New System.Drawing.Size(85, 13)
        AcessoClientesLabel.TabIndex = 18
        AcessoClientesLabel.Text = "Acesso Clientes:"
        '
        'AcessoComprasLabel
        '
        AcessoComprasLabel.AutoSize = True
        AcessoComprasLabel.Location = New System.Drawing.Point(58, 347)
        AcessoComprasLabel.Name = "AcessoComprasLabel"
        AcessoComprasLabel.Size = New System.Drawing.Size(89, 13)
        AcessoComprasLabel.TabIndex = 20
        AcessoComprasLabel.Text = "Acesso Compras:"
        '
        'AcessoEstoqueLabel
        '
        AcessoEstoqueLabel.AutoSize = True
        AcessoEstoqueLabel.Location = New System.Drawing.Point(58, 377)
        AcessoEstoqueLabel.Name = "AcessoEstoqueLabel"
        AcessoEstoqueLabel.Size = New System.Drawing.Size(87, 13)
        AcessoEstoqueLabel.TabIndex = 22
        AcessoEstoqueLabel.Text = "Acesso Estoque:"
        '
        'AcessoVendasLabel
        '
        AcessoVendasLabel.AutoSize = True
        AcessoVendasLabel.Location = New System.Drawing.Point(58, 407)
        AcessoVendasLabel.Name = "AcessoVendasLabel"
        AcessoVendasLabel.Size = New System.Drawing.Size(84, 13)
        AcessoVendasLabel.TabIndex = 24
        AcessoVendasLabel.Text = "Acesso Vendas:"
        '
        'AcessoReceberLabel
        '
        AcessoReceberLabel.AutoSize = True
        AcessoReceberLabel.Location = New System.Drawing.Point(58, 437)
        AcessoReceberLabel.Name = "AcessoReceberLabel"
        AcessoReceberLabel.Size = New System.Drawing.Size(89, 13)
        AcessoReceberLabel.TabIndex = 26
        AcessoReceberLabel.Text = "Acesso Receber:"
        '
        'AcessoPagarLabel
        '
        AcessoPagarLabel.AutoSize = True
        AcessoPagarLabel.Location = New System.Drawing.Point(58, 467)
        AcessoPagarLabel.Name = "AcessoPagarLabel"
        AcessoPagarLabel.Size = New System.Drawing.Size(76, 13)
        AcessoPagarLabel.TabIndex = 28
        AcessoPagarLabel.Text = "Acesso Pagar:"
        '
        'AcessoConfigLabel
        '
        AcessoConfigLabel.AutoSize = True
        AcessoConfigLabel.Location = New System.Drawing.Point(58, 497)
        AcessoConfigLabel.Name = "AcessoConfigLabel"
        AcessoConfigLabel.Size = New System.Drawing.Size(78, 13)
        AcessoConfigLabel.TabIndex = 30
        AcessoConfigLabel.Text = "Acesso Config:"
        '
        'AcessoLoginLabel
        '
        AcessoLoginLabel.AutoSize = True
        AcessoLoginLabel.Location = New System.Drawing.Point(58, 527)
        AcessoLoginLabel.Name = "AcessoLoginLabel"
        AcessoLoginLabel.Size = New System.Drawing.Size(74, 13)
        AcessoLoginLabel.TabIndex = 32
        AcessoLoginLabel.Text = "Acesso Login:"
        '
        'AcessoCaixaLabel
        '
        AcessoCaixaLabel.AutoSize = True
        AcessoCaixaLabel.Location = New System.Drawing.Point(58, 557)
        AcessoCaixaLabel.Name = "AcessoCaixaLabel"
        AcessoCaixaLabel.Size = New System.Drawing.Size(74, 13)
        AcessoCaixaLabel.TabIndex = 34
        AcessoCaixaLabel.Text = "Acesso Caixa:"
        '
        'AcessoWebLabel
        '
        AcessoWebLabel.AutoSize = True
        AcessoWebLabel.Location = New System.Drawing.Point(58, 587)
        AcessoWebLabel.Name = "AcessoWebLabel"
        AcessoWebLabel.Size = New System.Drawing.Size(71, 13)
        AcessoWebLabel.TabIndex = 36
        AcessoWebLabel.Text = "Acesso Web:"
        '
        'AcessoAjudaLabel
        '
        AcessoAjudaLabel.AutoSize = True
        AcessoAjudaLabel.Location = New System.Drawing.Point(58, 617)
        AcessoAjudaLabel.Name = "AcessoAjudaLabel"
        AcessoAjudaLabel.Size = New System.Drawing.Size(75, 13)
        AcessoAjudaLabel.TabIndex = 38
        AcessoAjudaLabel.Text = "Acesso Ajuda:"
        '
        'AcessoSairLabel
        '
        AcessoSairLabel.AutoSize = True
        AcessoSairLabel.Location = New System.Drawing.Point(58, 647)
        AcessoSairLabel.Name = "AcessoSairLabel"
        AcessoSairLabel.Size = New System.Drawing.Size(66, 13)
        AcessoSairLabel.TabIndex = 40
        AcessoSairLabel.Text = "Acesso Sair:"
        '
        'AcessoAtualizarSistemaLabel
        '
        AcessoAtualizarSistemaLabel.AutoSize = True
        AcessoAtualizarSistemaLabel.Location = New System.Drawing.Point(58, 677)
        AcessoAtualizarSistemaLabel.Name = "AcessoAtualizarSistemaLabel"
        AcessoAtualizarSistemaLabel.Size = New System.Drawing.Size(128, 13)
        AcessoAtualizarSistemaLabel.TabIndex = 42
        AcessoAtualizarSistemaLabel.Text = "Acesso Atualizar Sistema:"
        '
        'AcessoLogAcessosLabel
        '
        AcessoLogAcessosLabel.AutoSize = True
        AcessoLogAcessosLabel.Location = New System.Drawing.Point(58, 707)
        AcessoLogAcessosLabel.Name = "AcessoLogAcessosLabel"
        AcessoLogAcessosLabel.Size = New System.Drawing.Size(109, 13)
        AcessoLogAcessosLabel.TabIndex = 44
        AcessoLogAcessosLabel.Text = "Acesso Log Acessos:"
        '
        'AcessoCadVendedoresLabel
        '
        AcessoCadVendedoresLabel.AutoSize = True
        AcessoCadVendedoresLabel.Location = New System.Drawing.Point(58, 737)
        AcessoCadVendedoresLabel.Name = "AcessoCadVendedoresLabel"
        AcessoCadVendedoresLabel.Size = New System.Drawing.Size(127, 13)
        AcessoCadVendedoresLabel.TabIndex = 46
        AcessoCadVendedoresLabel.Text = "Acesso Cad Vendedores:"
        '
        'MarcarTodosLabel
        '
        MarcarTodosLabel.AutoSize = True
        MarcarTodosLabel.Location = New System.Drawing.Point(58, 767)
        MarcarTodosLabel.Name = "MarcarTodosLabel"
        MarcarTodosLabel.Size = New System.Drawing.Size(76, 13)
        MarcarTodosLabel.TabIndex = 48
        MarcarTodosLabel.Text = "Marcar Todos:"
        '
        'DesmarcarTodosLabel
        '
        DesmarcarTodosLabel.AutoSize = True
        DesmarcarTodosLabel.Location = New System.Drawing.Point(58, 797)
        DesmarcarTodosLabel.Name = "DesmarcarTodosLabel"
        DesmarcarTodosLabel.Size = New System.Drawing.Size(94, 13)
        DesmarcarTodosLabel.TabIndex = 50
        DesmarcarTodosLabel.Text = "Desmarcar Todos:"
        '
        'CaixaUsuarioLabel
        '
        CaixaUsuarioLabel.AutoSize = True
        CaixaUsuarioLabel.Location = New System.Drawing.Point(58, 825)
        CaixaUsuarioLabel.Name = "CaixaUsuarioLabel"
        CaixaUsuarioLabel.Size = New System.Drawing.Size(75, 13)
        CaixaUsuarioLabel.TabIndex = 52
        CaixaUsuarioLabel.Text = "Caixa Usuario:"
        '
        'OperadorAberCaixa1Label
        '
        OperadorAberCaixa1Label.AutoSize = True
        OperadorAberCaixa1Label.Location = New System.Drawing.Point(9, 207)
        OperadorAberCaixa1Label.Name = "OperadorAberCaixa1Label"
        OperadorAberCaixa1Label.Size = New System.Drawing.Size(114, 13)
        OperadorAberCaixa1Label.TabIndex = 7
        OperadorAberCaixa1Label.Text = "Operador Aber Caixa1:"
        '
        'StatusCaixa1Label
        '
        StatusCaixa1Label.AutoSize = True
        StatusCaixa1Label.Location = New System.Drawing.Point(186, 141)
        StatusCaixa1Label.Name = "StatusCaixa1Label"
        StatusCaixa1Label.Size = New System.Drawing.Size(75, 13)
        StatusCaixa1Label.TabIndex = 8
        StatusCaixa1Label.Text = "Status Caixa1:"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(174, 219)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 36)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(337, 219)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 36)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ControleUsuarioLabel)
        Me.Panel1.Controls.Add(Me.ControleUsuarioTextBox)
        Me.Panel1.Controls.Add(NivelLabel)
        Me.Panel1.Controls.Add(Me.NivelTextBox)
        Me.Panel1.Controls.Add(UsuarioLabel)
        Me.Panel1.Controls.Add(Me.UsuarioComboBox)
        Me.Panel1.Controls.Add(SenhaLabel)
        Me.Panel1.Controls.Add(Me.SenhaMaskedTextBox)
        Me.Panel1.Controls.Add(ImagemLabel)
        Me.Panel1.Controls.Add(Me.ImagemPictureBox)
        Me.Panel1.Controls.Add(DataAcessoUltLabel)
        Me.Panel1.Controls.Add(Me.DataAcessoUltMaskedTextBox)
        Me.Panel1.Controls.Add(HoraAcessoUltLabel)
        Me.Panel1.Controls.Add(Me.HoraAcessoUltTextBox)
        Me.Panel1.Controls.Add(AcessoEmpresaLabel)
        Me.Panel1.Controls.Add(Me.AcessoEmpresaCheckBox)
        Me.Panel1.Controls.Add(AcessoFornecedorLabel)
        Me.Panel1.Controls.Add(Me.AcessoFornecedorCheckBox)
        Me.Panel1.Controls.Add(AcessoClientesLabel)
        Me.Panel1.Controls.Add(Me.AcessoClientesCheckBox)
        Me.Panel1.Controls.Add(AcessoComprasLabel)
        Me.Panel1.Controls.Add(Me.AcessoComprasCheckBox)
        Me.Panel1.Controls.Add(AcessoEstoqueLabel)
        Me.Panel1.Controls.Add(Me.AcessoEstoqueCheckBox)
        Me.Panel1.Controls.Add(AcessoVendasLabel)
        Me.Panel1.Controls.Add(Me.AcessoVendasCheckBox)
        Me.Panel1.Controls.Add(AcessoReceberLabel)
        Me.Panel1.Controls.Add(Me.AcessoReceberCheckBox)
        Me.Panel1.Controls.Add(AcessoPagarLabel)
        Me.Panel1.Controls.Add(Me.AcessoPagarCheckBox)
        Me.Panel1.Controls.Add(AcessoConfigLabel)
        Me.Panel1.Controls.Add(Me.AcessoConfigCheckBox)
        Me.Panel1.Controls.Add(AcessoLoginLabel)
        Me.Panel1.Controls.Add(Me.AcessoLoginCheckBox)
        Me.Panel1.Controls.Add(AcessoCaixaLabel)
        Me.Panel1.Controls.Add(Me.AcessoCaixaCheckBox)
        Me.Panel1.Controls.Add(AcessoWebLabel)
        Me.Panel1.Controls.Add(Me.AcessoWebCheckBox)
        Me.Panel1.Controls.Add(AcessoAjudaLabel)
        Me.Panel1.Controls.Add(Me.AcessoAjudaCheckBox)
        Me.Panel1.Controls.Add(AcessoSairLabel)
        Me.Panel1.Controls.Add(Me.AcessoSairCheckBox)
        Me.Panel1.Controls.Add(AcessoAtualizarSistemaLabel)
        Me.Panel1.Controls.Add(Me.AcessoAtualizarSistemaCheckBox)
        Me.Panel1.Controls.Add(AcessoLogAcessosLabel)
        Me.Panel1.Controls.Add(Me.AcessoLogAcessosCheckBox)
        Me.Panel1.Controls.Add(AcessoCadVendedoresLabel)
        Me.Panel1.Controls.Add(Me.AcessoCadVendedoresCheckBox)
        Me.Panel1.Controls.Add(MarcarTodosLabel)
        Me.Panel1.Controls.Add(Me.MarcarTodosCheckBox)
        Me.Panel1.Controls.Add(DesmarcarTodosLabel)
        Me.Panel1.Controls.Add(Me.DesmarcarTodosCheckBox)
        Me.Panel1.Controls.Add(CaixaUsuarioLabel)
        Me.Panel1.Controls.Add(Me.CaixaUsuarioTextBox)
        Me.Panel1.Location = New System.Drawing.Point(108, 135)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 10)
        Me.Panel1.TabIndex = 7
        '
        'ControleUsuarioTextBox
        '
        Me.ControleUsuarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "ControleUsuario", True))
        Me.ControleUsuarioTextBox.Location = New System.Drawing.Point(192, 39)
        Me.ControleUsuarioTextBox.Name = "ControleUsuarioTextBox"
        Me.ControleUsuarioTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ControleUsuarioTextBox.TabIndex = 1
        '
        'TAB_USUARIOSBindingSource
        '
        Me.TAB_USUARIOSBindingSource.DataMember = "TAB_USUARIOS"
        Me.TAB_USUARIOSBindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NivelTextBox
        '
        Me.NivelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "Nivel", True))
        Me.NivelTextBox.Location = New System.Drawing.Point(192, 65)
        Me.NivelTextBox.Name = "NivelTextBox"
        Me.NivelTextBox.Size = New System.Drawing.Size(121, 20)
        Me.NivelTextBox.TabIndex = 3
        '
        'UsuarioComboBox
        '
        Me.UsuarioComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "Usuario", True))
        Me.UsuarioComboBox.FormattingEnabled = True
        Me.UsuarioComboBox.Location = New System.Drawing.Point(192, 91)
        Me.UsuarioComboBox.Name = "UsuarioComboBox"
        Me.UsuarioComboBox.Size = New System.Drawing.Size(121, 21)
        Me.UsuarioComboBox.TabIndex = 5
        '
        'SenhaMaskedTextBox
        '
        Me.SenhaMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "Senha", True))
        Me.SenhaMaskedTextBox.Location = New System.Drawing.Point(192, 118)
        Me.SenhaMaskedTextBox.Name = "SenhaMaskedTextBox"
        Me.SenhaMaskedTextBox.Size = New System.Drawing.Size(121, 20)
        Me.SenhaMaskedTextBox.TabIndex = 7
        '
        'ImagemPictureBox
        '
        Me.ImagemPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TAB_USUARIOSBindingSource, "Imagem", True))
        Me.ImagemPictureBox.Location = New System.Drawing.Point(192, 144)
        Me.ImagemPictureBox.Name = "ImagemPictureBox"
        Me.ImagemPictureBox.Size = New System.Drawing.Size(121, 50)
        Me.ImagemPictureBox.TabIndex = 9
        Me.ImagemPictureBox.TabStop = False
        '
        'DataAcessoUltMaskedTextBox
        '
        Me.DataAcessoUltMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "DataAcessoUlt", True))
        Me.DataAcessoUltMaskedTextBox.Location = New System.Drawing.Point(192, 200)
        Me.DataAcessoUltMaskedTextBox.Name = "DataAcessoUltMaskedTextBox"
        Me.DataAcessoUltMaskedTextBox.Size = New System.Drawing.Size(121, 20)
        Me.DataAcessoUltMaskedTextBox.TabIndex = 11
        '
        'HoraAcessoUltTextBox
        '
        Me.HoraAcessoUltTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "HoraAcessoUlt", True))
        Me.HoraAcessoUltTextBox.Location = New System.Drawing.Point(192, 226)
        Me.HoraAcessoUltTextBox.Name = "HoraAcessoUltTextBox"
        Me.HoraAcessoUltTextBox.Size = New System.Drawing.Size(121, 20)
        Me.HoraAcessoUltTextBox.TabIndex = 13
        '
        'AcessoEmpresaCheckBox
        '
        Me.AcessoEmpresaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoEmpresa", True))
        Me.AcessoEmpresaCheckBox.Location = New System.Drawing.Point(192, 252)
        Me.AcessoEmpresaCheckBox.Name = "AcessoEmpresaCheckBox"
        Me.AcessoEmpresaCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoEmpresaCheckBox.TabIndex = 15
        Me.AcessoEmpresaCheckBox.Text = "CheckBox1"
        Me.AcessoEmpresaCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoFornecedorCheckBox
        '
        Me.AcessoFornecedorCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoFornecedor", True))
        Me.AcessoFornecedorCheckBox.Location = New System.Drawing.Point(192, 282)
        Me.AcessoFornecedorCheckBox.Name = "AcessoFornecedorCheckBox"
        Me.AcessoFornecedorCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoFornecedorCheckBox.TabIndex = 17
        Me.AcessoFornecedorCheckBox.Text = "CheckBox1"
        Me.AcessoFornecedorCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoClientesCheckBox
        '
        Me.AcessoClientesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoClientes", True))
        Me.AcessoClientesCheckBox.Location = New System.Drawing.Point(192, 312)
        Me.AcessoClientesCheckBox.Name = "AcessoClientesCheckBox"
        Me.AcessoClientesCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoClientesCheckBox.TabIndex = 19
        Me.AcessoClientesCheckBox.Text = "CheckBox1"
        Me.AcessoClientesCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoComprasCheckBox
        '
        Me.AcessoComprasCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoCompras", True))
        Me.AcessoComprasCheckBox.Location = New System.Drawing.Point(192, 342)
        Me.AcessoComprasCheckBox.Name = "AcessoComprasCheckBox"
        Me.AcessoComprasCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoComprasCheckBox.TabIndex = 21
        Me.AcessoComprasCheckBox.Text = "CheckBox1"
        Me.AcessoComprasCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoEstoqueCheckBox
        '
        Me.AcessoEstoqueCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoEstoque", True))
        Me.AcessoEstoqueCheckBox.Location = New System.Drawing.Point(192, 372)
        Me.AcessoEstoqueCheckBox.Name = "AcessoEstoqueCheckBox"
        Me.AcessoEstoqueCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoEstoqueCheckBox.TabIndex = 23
        Me.AcessoEstoqueCheckBox.Text = "CheckBox1"
        Me.AcessoEstoqueCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoVendasCheckBox
        '
        Me.AcessoVendasCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoVendas", True))
        Me.AcessoVendasCheckBox.Location = New System.Drawing.Point(192, 402)
        Me.AcessoVendasCheckBox.Name = "AcessoVendasCheckBox"
        Me.AcessoVendasCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoVendasCheckBox.TabIndex = 25
        Me.AcessoVendasCheckBox.Text = "CheckBox1"
        Me.AcessoVendasCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoReceberCheckBox
        '
        Me.AcessoReceberCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoReceber", True))
        Me.AcessoReceberCheckBox.Location = New System.Drawing.Point(192, 432)
        Me.AcessoReceberCheckBox.Name = "AcessoReceberCheckBox"
        Me.AcessoReceberCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoReceberCheckBox.TabIndex = 27
        Me.AcessoReceberCheckBox.Text = "CheckBox1"
        Me.AcessoReceberCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoPagarCheckBox
        '
        Me.AcessoPagarCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoPagar", True))
        Me.AcessoPagarCheckBox.Location = New System.Drawing.Point(192, 462)
        Me.AcessoPagarCheckBox.Name = "AcessoPagarCheckBox"
        Me.AcessoPagarCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoPagarCheckBox.TabIndex = 29
        Me.AcessoPagarCheckBox.Text = "CheckBox1"
        Me.AcessoPagarCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoConfigCheckBox
        '
        Me.AcessoConfigCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoConfig", True))
        Me.AcessoConfigCheckBox.Location = New System.Drawing.Point(192, 492)
        Me.AcessoConfigCheckBox.Name = "AcessoConfigCheckBox"
        Me.AcessoConfigCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoConfigCheckBox.TabIndex = 31
        Me.AcessoConfigCheckBox.Text = "CheckBox1"
        Me.AcessoConfigCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoLoginCheckBox
        '
        Me.AcessoLoginCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoLogin", True))
        Me.AcessoLoginCheckBox.Location = New System.Drawing.Point(192, 522)
        Me.AcessoLoginCheckBox.Name = "AcessoLoginCheckBox"
        Me.AcessoLoginCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoLoginCheckBox.TabIndex = 33
        Me.AcessoLoginCheckBox.Text = "CheckBox1"
        Me.AcessoLoginCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoCaixaCheckBox
        '
        Me.AcessoCaixaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoCaixa", True))
        Me.AcessoCaixaCheckBox.Location = New System.Drawing.Point(192, 552)
        Me.AcessoCaixaCheckBox.Name = "AcessoCaixaCheckBox"
        Me.AcessoCaixaCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoCaixaCheckBox.TabIndex = 35
        Me.AcessoCaixaCheckBox.Text = "CheckBox1"
        Me.AcessoCaixaCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoWebCheckBox
        '
        Me.AcessoWebCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoWeb", True))
        Me.AcessoWebCheckBox.Location = New System.Drawing.Point(192, 582)
        Me.AcessoWebCheckBox.Name = "AcessoWebCheckBox"
        Me.AcessoWebCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoWebCheckBox.TabIndex = 37
        Me.AcessoWebCheckBox.Text = "CheckBox1"
        Me.AcessoWebCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoAjudaCheckBox
        '
        Me.AcessoAjudaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoAjuda", True))
        Me.AcessoAjudaCheckBox.Location = New System.Drawing.Point(192, 612)
        Me.AcessoAjudaCheckBox.Name = "AcessoAjudaCheckBox"
        Me.AcessoAjudaCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoAjudaCheckBox.TabIndex = 39
        Me.AcessoAjudaCheckBox.Text = "CheckBox1"
        Me.AcessoAjudaCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoSairCheckBox
        '
        Me.AcessoSairCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoSair", True))
        Me.AcessoSairCheckBox.Location = New System.Drawing.Point(192, 642)
        Me.AcessoSairCheckBox.Name = "AcessoSairCheckBox"
        Me.AcessoSairCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoSairCheckBox.TabIndex = 41
        Me.AcessoSairCheckBox.Text = "CheckBox1"
        Me.AcessoSairCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoAtualizarSistemaCheckBox
        '
        Me.AcessoAtualizarSistemaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoAtualizarSistema", True))
        Me.AcessoAtualizarSistemaCheckBox.Location = New System.Drawing.Point(192, 672)
        Me.AcessoAtualizarSistemaCheckBox.Name = "AcessoAtualizarSistemaCheckBox"
        Me.AcessoAtualizarSistemaCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoAtualizarSistemaCheckBox.TabIndex = 43
        Me.AcessoAtualizarSistemaCheckBox.Text = "CheckBox1"
        Me.AcessoAtualizarSistemaCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoLogAcessosCheckBox
        '
        Me.AcessoLogAcessosCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoLogAcessos", True))
        Me.AcessoLogAcessosCheckBox.Location = New System.Drawing.Point(192, 702)
        Me.AcessoLogAcessosCheckBox.Name = "AcessoLogAcessosCheckBox"
        Me.AcessoLogAcessosCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoLogAcessosCheckBox.TabIndex = 45
        Me.AcessoLogAcessosCheckBox.Text = "CheckBox1"
        Me.AcessoLogAcessosCheckBox.UseVisualStyleBackColor = True
        '
        'AcessoCadVendedoresCheckBox
        '
        Me.AcessoCadVendedoresCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "AcessoCadVendedores", True))
        Me.AcessoCadVendedoresCheckBox.Location = New System.Drawing.Point(192, 732)
        Me.AcessoCadVendedoresCheckBox.Name = "AcessoCadVendedoresCheckBox"
        Me.AcessoCadVendedoresCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.AcessoCadVendedoresCheckBox.TabIndex = 47
        Me.AcessoCadVendedoresCheckBox.Text = "CheckBox1"
        Me.AcessoCadVendedoresCheckBox.UseVisualStyleBackColor = True
        '
        'MarcarTodosCheckBox
        '
        Me.MarcarTodosCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "MarcarTodos", True))
        Me.MarcarTodosCheckBox.Location = New System.Drawing.Point(192, 762)
        Me.MarcarTodosCheckBox.Name = "MarcarTodosCheckBox"
        Me.MarcarTodosCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.MarcarTodosCheckBox.TabIndex = 49
        Me.MarcarTodosCheckBox.Text = "CheckBox1"
        Me.MarcarTodosCheckBox.UseVisualStyleBackColor = True
        '
        'DesmarcarTodosCheckBox
        '
        Me.DesmarcarTodosCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_USUARIOSBindingSource, "DesmarcarTodos", True))
        Me.DesmarcarTodosCheckBox.Location = New System.Drawing.Point(192, 792)
        Me.DesmarcarTodosCheckBox.Name = "DesmarcarTodosCheckBox"
        Me.DesmarcarTodosCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.DesmarcarTodosCheckBox.TabIndex = 51
        Me.DesmarcarTodosCheckBox.Text = "CheckBox1"
        Me.DesmarcarTodosCheckBox.UseVisualStyleBackColor = True
        '
        'CaixaUsuarioTextBox
        '
        Me.CaixaUsuarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "CaixaUsuario", True))
        Me.CaixaUsuarioTextBox.Location = New System.Drawing.Point(192, 822)
        Me.CaixaUsuarioTextBox.Name = "CaixaUsuarioTextBox"
        Me.CaixaUsuarioTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CaixaUsuarioTextBox.TabIndex = 53
        '
        'TAB_USUARIOSTableAdapter
        '
        Me.TAB_USUARIOSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Me.TAB_CAIXA1TableAdapter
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
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Me.TAB_USUARIOSTableAdapter
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_CAIXA1TableAdapter
        '
        Me.TAB_CAIXA1TableAdapter.ClearBeforeFill = True
        '
        'TAB_USUARIOSDataGridView
        '
        Me.TAB_USUARIOSDataGridView.AllowUserToAddRows = False
        Me.TAB_USUARIOSDataGridView.AllowUserToDeleteRows = False
        Me.TAB_USUARIOSDataGridView.AutoGenerateColumns = False
        Me.TAB_USUARIOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_USUARIOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7})
        Me.TAB_USUARIOSDataGridView.DataSource = Me.TAB_USUARIOSBindingSource
        Me.TAB_USUARIOSDataGridView.Location = New System.Drawing.Point(12, 22)
        Me.TAB_USUARIOSDataGridView.Name = "TAB_USUARIOSDataGridView"
        Me.TAB_USUARIOSDataGridView.ReadOnly = True
        Me.TAB_USUARIOSDataGridView.Size = New System.Drawing.Size(445, 172)
        Me.TAB_USUARIOSDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleUsuario"
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nivel"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nivel"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Usuario"
        Me.DataGridViewTextBoxColumn3.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Usuario"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CaixaUsuario"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CaixaUsuario"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'TAB_CAIXA1BindingSource
        '
        Me.TAB_CAIXA1BindingSource.DataMember = "TAB_CAIXA1"
        Me.TAB_CAIXA1BindingSource.DataSource = Me._OBSATODataSet
        '
        'OperadorAberCaixa1TextBox
        '
        Me.OperadorAberCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.OperadorAberCaixa1TextBox.Location = New System.Drawing.Point(12, 227)
        Me.OperadorAberCaixa1TextBox.Name = "OperadorAberCaixa1TextBox"
        Me.OperadorAberCaixa1TextBox.ReadOnly = True
        Me.OperadorAberCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.OperadorAberCaixa1TextBox.TabIndex = 8
        '
        'StatusCaixa1TextBox
        '
        Me.StatusCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "StatusCaixa1", True))
        Me.StatusCaixa1TextBox.Location = New System.Drawing.Point(267, 138)
        Me.StatusCaixa1TextBox.Name = "StatusCaixa1TextBox"
        Me.StatusCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.StatusCaixa1TextBox.TabIndex = 9
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(12, 256)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 13)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "OK"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TelaUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 273)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(OperadorAberCaixa1Label)
        Me.Controls.Add(Me.OperadorAberCaixa1TextBox)
        Me.Controls.Add(Me.TAB_USUARIOSDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(StatusCaixa1Label)
        Me.Controls.Add(Me.StatusCaixa1TextBox)
        Me.Name = "TelaUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TelaUsuario"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_USUARIOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagemPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_USUARIOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_USUARIOSBindingSource As BindingSource
    Friend WithEvents TAB_USUARIOSTableAdapter As _OBSATODataSetTableAdapters.TAB_USUARIOSTableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents ControleUsuarioTextBox As TextBox
    Friend WithEvents NivelTextBox As TextBox
    Friend WithEvents UsuarioComboBox As ComboBox
    Friend WithEvents SenhaMaskedTextBox As MaskedTextBox
    Friend WithEvents ImagemPictureBox As PictureBox
    Friend WithEvents DataAcessoUltMaskedTextBox As MaskedTextBox
    Friend WithEvents HoraAcessoUltTextBox As TextBox
    Friend WithEvents AcessoEmpresaCheckBox As CheckBox
    Friend WithEvents AcessoFornecedorCheckBox As CheckBox
    Friend WithEvents AcessoClientesCheckBox As CheckBox
    Friend WithEvents AcessoComprasCheckBox As CheckBox
    Friend WithEvents AcessoEstoqueCheckBox As CheckBox
    Friend WithEvents AcessoVendasCheckBox As CheckBox
    Friend WithEvents AcessoReceberCheckBox As CheckBox
    Friend WithEvents AcessoPagarCheckBox As CheckBox
    Friend WithEvents AcessoConfigCheckBox As CheckBox
    Friend WithEvents AcessoLoginCheckBox As CheckBox
    Friend WithEvents AcessoCaixaCheckBox As CheckBox
    Friend WithEvents AcessoWebCheckBox As CheckBox
    Friend WithEvents AcessoAjudaCheckBox As CheckBox
    Friend WithEvents AcessoSairCheckBox As CheckBox
    Friend WithEvents AcessoAtualizarSistemaCheckBox As CheckBox
    Friend WithEvents AcessoLogAcessosCheckBox As CheckBox
    Friend WithEvents AcessoCadVendedoresCheckBox As CheckBox
    Friend WithEvents MarcarTodosCheckBox As CheckBox
    Friend WithEvents DesmarcarTodosCheckBox As CheckBox
    Friend WithEvents CaixaUsuarioTextBox As TextBox
    Friend WithEvents TAB_USUARIOSDataGridView As DataGridView
    Friend WithEvents TAB_CAIXA1TableAdapter As _OBSATODataSetTableAdapters.TAB_CAIXA1TableAdapter
    Friend WithEvents TAB_CAIXA1BindingSource As BindingSource
    Friend WithEvents OperadorAberCaixa1TextBox As TextBox
    Friend WithEvents StatusCaixa1TextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents Button3 As Button
End Class
