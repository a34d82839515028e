<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabClientes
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
        Dim ControleClienteLabel As System.Windows.Forms.Label
        Dim CodigoClienteLabel As System.Windows.Forms.Label
        Dim NomeClienteLabel As System.Windows.Forms.Label
        Dim EnderecoClienteLabel As System.Windows.Forms.Label
        Dim BairroClienteLabel As System.Windows.Forms.Label
        Dim CidadeClienteLabel As System.Windows.Forms.Label
        Dim EstadoClienteLabel As System.Windows.Forms.Label
        Dim CepClienteLabel As System.Windows.Forms.Label
        Dim TelefoneClienteLabel As System.Windows.Forms.Label
        Dim CGCClienteLabel As System.Windows.Forms.Label
        Dim CodMunicipioClienteLabel As System.Windows.Forms.Label
        Dim InscricaoEstadClienteLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.ControleClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_CLIENTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.CodigoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.NomeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.BairroClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EstadoClienteComboBox = New System.Windows.Forms.ComboBox()
        Me.CepClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TelefoneClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CGCClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunicipioClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonSeleciona = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.PanelEmpresa = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelcadClientes = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelecionarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InscricaoEstadClienteTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonNovo = New System.Windows.Forms.Button()
        Me.ButtonSAlvar = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelvALORnOTA = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TAB_CLIENTETableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_CLIENTETableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        ControleClienteLabel = New System.Windows.Forms.Label()
        CodigoClienteLabel = New System.Windows.Forms.Label()
        NomeClienteLabel = New System.Windows.Forms.Label()
        EnderecoClienteLabel = New System.Windows.Forms.Label()
        BairroClienteLabel = New System.Windows.Forms.Label()
        CidadeClienteLabel = New System.Windows.Forms.Label()
        EstadoClienteLabel = New System.Windows.Forms.Label()
        CepClienteLabel = New System.Windows.Forms.Label()
        TelefoneClienteLabel = New System.Windows.Forms.Label()
        CGCClienteLabel = New System.Windows.Forms.Label()
        CodMunicipioClienteLabel = New System.Windows.Forms.Label()
        InscricaoEstadClienteLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEmpresa.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControleClienteLabel
        '
        ControleClienteLabel.AutoSize = True
        ControleClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControleClienteLabel.Location = New System.Drawing.Point(11, 116)
        ControleClienteLabel.Name = "ControleClienteLabel"
        ControleClienteLabel.Size = New System.Drawing.Size(79, 19)
        ControleClienteLabel.TabIndex = 1
        ControleClienteLabel.Text = "Controle "
        '
        'CodigoClienteLabel
        '
        CodigoClienteLabel.AutoSize = True
        CodigoClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CodigoClienteLabel.Location = New System.Drawing.Point(136, 116)
        CodigoClienteLabel.Name = "CodigoClienteLabel"
        CodigoClienteLabel.Size = New System.Drawing.Size(69, 19)
        CodigoClienteLabel.TabIndex = 3
        CodigoClienteLabel.Text = "Codigo "
        '
        'NomeClienteLabel
        '
        NomeClienteLabel.AutoSize = True
        NomeClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomeClienteLabel.Location = New System.Drawing.Point(259, 116)
        NomeClienteLabel.Name = "NomeClienteLabel"
        NomeClienteLabel.Size = New System.Drawing.Size(58, 19)
        NomeClienteLabel.TabIndex = 5
        NomeClienteLabel.Text = "Nome "
        '
        'EnderecoClienteLabel
        '
        EnderecoClienteLabel.AutoSize = True
        EnderecoClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EnderecoClienteLabel.Location = New System.Drawing.Point(11, 169)
        EnderecoClienteLabel.Name = "EnderecoClienteLabel"
        EnderecoClienteLabel.Size = New System.Drawing.Size(83, 19)
        EnderecoClienteLabel.TabIndex = 7
        EnderecoClienteLabel.Text = "Endereço"
        '
        'BairroClienteLabel
        '
        BairroClienteLabel.AutoSize = True
        BairroClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BairroClienteLabel.Location = New System.Drawing.Point(424, 169)
        BairroClienteLabel.Name = "BairroClienteLabel"
        BairroClienteLabel.Size = New System.Drawing.Size(60, 19)
        BairroClienteLabel.TabIndex = 9
        BairroClienteLabel.Text = "Bairro "
        '
        'CidadeClienteLabel
        '
        CidadeClienteLabel.AutoSize = True
        CidadeClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CidadeClienteLabel.Location = New System.Drawing.Point(553, 169)
        CidadeClienteLabel.Name = "CidadeClienteLabel"
        CidadeClienteLabel.Size = New System.Drawing.Size(67, 19)
        CidadeClienteLabel.TabIndex = 11
        CidadeClienteLabel.Text = "Cidade "
        '
        'EstadoClienteLabel
        '
        EstadoClienteLabel.AutoSize = True
        EstadoClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EstadoClienteLabel.Location = New System.Drawing.Point(690, 167)
        EstadoClienteLabel.Name = "EstadoClienteLabel"
        EstadoClienteLabel.Size = New System.Drawing.Size(67, 19)
        EstadoClienteLabel.TabIndex = 13
        EstadoClienteLabel.Text = "Estado "
        '
        'CepClienteLabel
        '
        CepClienteLabel.AutoSize = True
        CepClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CepClienteLabel.Location = New System.Drawing.Point(11, 221)
        CepClienteLabel.Name = "CepClienteLabel"
        CepClienteLabel.Size = New System.Drawing.Size(44, 19)
        CepClienteLabel.TabIndex = 15
        CepClienteLabel.Text = "Cep "
        '
        'TelefoneClienteLabel
        '
        TelefoneClienteLabel.AutoSize = True
        TelefoneClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelefoneClienteLabel.Location = New System.Drawing.Point(137, 221)
        TelefoneClienteLabel.Name = "TelefoneClienteLabel"
        TelefoneClienteLabel.Size = New System.Drawing.Size(78, 19)
        TelefoneClienteLabel.TabIndex = 17
        TelefoneClienteLabel.Text = "Telefone "
        '
        'CGCClienteLabel
        '
        CGCClienteLabel.AutoSize = True
        CGCClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CGCClienteLabel.Location = New System.Drawing.Point(260, 221)
        CGCClienteLabel.Name = "CGCClienteLabel"
        CGCClienteLabel.Size = New System.Drawing.Size(90, 19)
        CGCClienteLabel.TabIndex = 19
        CGCClienteLabel.Text = "CPF/&CNPJ"
        '
        'CodMunicipioClienteLabel
        '
        CodMunicipioClienteLabel.AutoSize = True
        CodMunicipioClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CodMunicipioClienteLabel.Location = New System.Drawing.Point(460, 221)
        CodMunicipioClienteLabel.Name = "CodMunicipioClienteLabel"
        CodMunicipioClienteLabel.Size = New System.Drawing.Size(123, 19)
        CodMunicipioClienteLabel.TabIndex = 21
        CodMunicipioClienteLabel.Text = "Cod Municipio "
        '
        'InscricaoEstadClienteLabel
        '
        InscricaoEstadClienteLabel.AutoSize = True
        InscricaoEstadClienteLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InscricaoEstadClienteLabel.Location = New System.Drawing.Point(585, 221)
        InscricaoEstadClienteLabel.Name = "InscricaoEstadClienteLabel"
        InscricaoEstadClienteLabel.Size = New System.Drawing.Size(150, 19)
        InscricaoEstadClienteLabel.TabIndex = 246
        InscricaoEstadClienteLabel.Text = "Inscrição Estadual"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(10, 268)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 19)
        Label5.TabIndex = 259
        Label5.Text = "Complemento"
        '
        'ControleClienteTextBox
        '
        Me.ControleClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ControleClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ControleCliente", True))
        Me.ControleClienteTextBox.Enabled = False
        Me.ControleClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControleClienteTextBox.Location = New System.Drawing.Point(15, 136)
        Me.ControleClienteTextBox.Name = "ControleClienteTextBox"
        Me.ControleClienteTextBox.Size = New System.Drawing.Size(116, 26)
        Me.ControleClienteTextBox.TabIndex = 2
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
        Me.CodigoClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.CodigoClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodigoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodigoCliente", True))
        Me.CodigoClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoClienteTextBox.Location = New System.Drawing.Point(139, 136)
        Me.CodigoClienteTextBox.Name = "CodigoClienteTextBox"
        Me.CodigoClienteTextBox.Size = New System.Drawing.Size(116, 26)
        Me.CodigoClienteTextBox.TabIndex = 4
        '
        'NomeClienteTextBox
        '
        Me.NomeClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.NomeClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "NomeCliente", True))
        Me.NomeClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeClienteTextBox.Location = New System.Drawing.Point(263, 136)
        Me.NomeClienteTextBox.Name = "NomeClienteTextBox"
        Me.NomeClienteTextBox.Size = New System.Drawing.Size(488, 26)
        Me.NomeClienteTextBox.TabIndex = 0
        '
        'EnderecoClienteTextBox
        '
        Me.EnderecoClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.EnderecoClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnderecoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EnderecoCliente", True))
        Me.EnderecoClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnderecoClienteTextBox.Location = New System.Drawing.Point(15, 188)
        Me.EnderecoClienteTextBox.Name = "EnderecoClienteTextBox"
        Me.EnderecoClienteTextBox.Size = New System.Drawing.Size(405, 26)
        Me.EnderecoClienteTextBox.TabIndex = 8
        '
        'BairroClienteTextBox
        '
        Me.BairroClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.BairroClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BairroClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "BairroCliente", True))
        Me.BairroClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BairroClienteTextBox.Location = New System.Drawing.Point(427, 188)
        Me.BairroClienteTextBox.Name = "BairroClienteTextBox"
        Me.BairroClienteTextBox.Size = New System.Drawing.Size(116, 26)
        Me.BairroClienteTextBox.TabIndex = 10
        '
        'CidadeClienteTextBox
        '
        Me.CidadeClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.CidadeClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CidadeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CidadeCliente", True))
        Me.CidadeClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CidadeClienteTextBox.Location = New System.Drawing.Point(552, 188)
        Me.CidadeClienteTextBox.Name = "CidadeClienteTextBox"
        Me.CidadeClienteTextBox.Size = New System.Drawing.Size(135, 26)
        Me.CidadeClienteTextBox.TabIndex = 12
        '
        'EstadoClienteComboBox
        '
        Me.EstadoClienteComboBox.BackColor = System.Drawing.Color.Gold
        Me.EstadoClienteComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EstadoCliente", True))
        Me.EstadoClienteComboBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoClienteComboBox.FormattingEnabled = True
        Me.EstadoClienteComboBox.Location = New System.Drawing.Point(693, 187)
        Me.EstadoClienteComboBox.Name = "EstadoClienteComboBox"
        Me.EstadoClienteComboBox.Size = New System.Drawing.Size(58, 27)
        Me.EstadoClienteComboBox.TabIndex = 14
        '
        'CepClienteTextBox
        '
        Me.CepClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.CepClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CepClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CepCliente", True))
        Me.CepClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CepClienteTextBox.Location = New System.Drawing.Point(15, 240)
        Me.CepClienteTextBox.Name = "CepClienteTextBox"
        Me.CepClienteTextBox.Size = New System.Drawing.Size(116, 26)
        Me.CepClienteTextBox.TabIndex = 16
        '
        'TelefoneClienteTextBox
        '
        Me.TelefoneClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelefoneClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "TelefoneCliente", True))
        Me.TelefoneClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelefoneClienteTextBox.Location = New System.Drawing.Point(140, 240)
        Me.TelefoneClienteTextBox.Name = "TelefoneClienteTextBox"
        Me.TelefoneClienteTextBox.Size = New System.Drawing.Size(116, 26)
        Me.TelefoneClienteTextBox.TabIndex = 18
        '
        'CGCClienteTextBox
        '
        Me.CGCClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.CGCClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CGCClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CGCCliente", True))
        Me.CGCClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CGCClienteTextBox.Location = New System.Drawing.Point(264, 240)
        Me.CGCClienteTextBox.Name = "CGCClienteTextBox"
        Me.CGCClienteTextBox.Size = New System.Drawing.Size(189, 26)
        Me.CGCClienteTextBox.TabIndex = 20
        '
        'CodMunicipioClienteTextBox
        '
        Me.CodMunicipioClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.CodMunicipioClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodMunicipioClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodMunicipioCliente", True))
        Me.CodMunicipioClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodMunicipioClienteTextBox.Location = New System.Drawing.Point(463, 240)
        Me.CodMunicipioClienteTextBox.Name = "CodMunicipioClienteTextBox"
        Me.CodMunicipioClienteTextBox.Size = New System.Drawing.Size(116, 26)
        Me.CodMunicipioClienteTextBox.TabIndex = 22
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.Red
        Me.ButtonCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.ForeColor = System.Drawing.Color.White
        Me.ButtonCancel.Location = New System.Drawing.Point(515, 330)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(114, 44)
        Me.ButtonCancel.TabIndex = 23
        Me.ButtonCancel.Text = "&Cancelar"
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'ButtonSeleciona
        '
        Me.ButtonSeleciona.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonSeleciona.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSeleciona.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSeleciona.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSeleciona.ForeColor = System.Drawing.Color.White
        Me.ButtonSeleciona.Location = New System.Drawing.Point(637, 330)
        Me.ButtonSeleciona.Name = "ButtonSeleciona"
        Me.ButtonSeleciona.Size = New System.Drawing.Size(114, 44)
        Me.ButtonSeleciona.TabIndex = 24
        Me.ButtonSeleciona.Text = "Selecionar"
        Me.ButtonSeleciona.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 443)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(766, 22)
        Me.StatusStrip1.TabIndex = 246
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'PanelEmpresa
        '
        Me.PanelEmpresa.BackColor = System.Drawing.Color.White
        Me.PanelEmpresa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelEmpresa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEmpresa.Controls.Add(Me.Label1)
        Me.PanelEmpresa.Controls.Add(Me.LabelcadClientes)
        Me.PanelEmpresa.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEmpresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelEmpresa.Location = New System.Drawing.Point(0, 24)
        Me.PanelEmpresa.Name = "PanelEmpresa"
        Me.PanelEmpresa.Size = New System.Drawing.Size(766, 77)
        Me.PanelEmpresa.TabIndex = 245
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(621, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 15)
        Me.Label1.TabIndex = 200
        Me.Label1.Text = "0"
        '
        'LabelcadClientes
        '
        Me.LabelcadClientes.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelcadClientes.AutoSize = True
        Me.LabelcadClientes.BackColor = System.Drawing.Color.Transparent
        Me.LabelcadClientes.Font = New System.Drawing.Font("Arial Narrow", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelcadClientes.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelcadClientes.Location = New System.Drawing.Point(202, 33)
        Me.LabelcadClientes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelcadClientes.Name = "LabelcadClientes"
        Me.LabelcadClientes.Size = New System.Drawing.Size(253, 33)
        Me.LabelcadClientes.TabIndex = 199
        Me.LabelcadClientes.Text = "&Cadastro de Clientes"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(766, 24)
        Me.MenuStrip1.TabIndex = 244
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SairToolStripMenuItem, Me.SelecionarToolStripMenuItem})
        Me.FileMenu.ForeColor = System.Drawing.Color.White
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(70, 20)
        Me.FileMenu.Text = "&ARQUIVO"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'SelecionarToolStripMenuItem
        '
        Me.SelecionarToolStripMenuItem.Name = "SelecionarToolStripMenuItem"
        Me.SelecionarToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SelecionarToolStripMenuItem.Text = "&Selecionar F2"
        '
        'InscricaoEstadClienteTextBox
        '
        Me.InscricaoEstadClienteTextBox.BackColor = System.Drawing.Color.Gold
        Me.InscricaoEstadClienteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InscricaoEstadClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "InscricaoEstadCliente", True))
        Me.InscricaoEstadClienteTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InscricaoEstadClienteTextBox.Location = New System.Drawing.Point(588, 240)
        Me.InscricaoEstadClienteTextBox.Name = "InscricaoEstadClienteTextBox"
        Me.InscricaoEstadClienteTextBox.Size = New System.Drawing.Size(163, 26)
        Me.InscricaoEstadClienteTextBox.TabIndex = 247
        '
        'ButtonNovo
        '
        Me.ButtonNovo.BackColor = System.Drawing.Color.Purple
        Me.ButtonNovo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNovo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNovo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNovo.ForeColor = System.Drawing.Color.White
        Me.ButtonNovo.Location = New System.Drawing.Point(9, 330)
        Me.ButtonNovo.Name = "ButtonNovo"
        Me.ButtonNovo.Size = New System.Drawing.Size(114, 44)
        Me.ButtonNovo.TabIndex = 248
        Me.ButtonNovo.Text = "&Novo"
        Me.ButtonNovo.UseVisualStyleBackColor = False
        '
        'ButtonSAlvar
        '
        Me.ButtonSAlvar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonSAlvar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSAlvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSAlvar.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSAlvar.ForeColor = System.Drawing.Color.White
        Me.ButtonSAlvar.Location = New System.Drawing.Point(131, 330)
        Me.ButtonSAlvar.Name = "ButtonSAlvar"
        Me.ButtonSAlvar.Size = New System.Drawing.Size(114, 44)
        Me.ButtonSAlvar.TabIndex = 249
        Me.ButtonSAlvar.Text = "&Salvar"
        Me.ButtonSAlvar.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(263, 341)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 33)
        Me.TextBox1.TabIndex = 250
        Me.TextBox1.Text = "10"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 251
        Me.Label2.Text = "%Acréscimo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(380, 323)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 15)
        Me.Label3.TabIndex = 253
        Me.Label3.Text = "Valor Acréscimo"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(382, 341)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 33)
        Me.TextBox2.TabIndex = 252
        Me.TextBox2.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 401)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 30)
        Me.Label4.TabIndex = 254
        Me.Label4.Text = "Valor Nota"
        '
        'LabelvALORnOTA
        '
        Me.LabelvALORnOTA.AutoSize = True
        Me.LabelvALORnOTA.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelvALORnOTA.Location = New System.Drawing.Point(124, 401)
        Me.LabelvALORnOTA.Name = "LabelvALORnOTA"
        Me.LabelvALORnOTA.Size = New System.Drawing.Size(51, 30)
        Me.LabelvALORnOTA.TabIndex = 255
        Me.LabelvALORnOTA.Text = "0,00"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(625, 107)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(126, 23)
        Me.CheckBox1.TabIndex = 256
        Me.CheckBox1.Text = "Uso Em PDV"
        Me.CheckBox1.UseVisualStyleBackColor = True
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
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ComplementoCliente", True))
        Me.TextBox3.Location = New System.Drawing.Point(15, 287)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(736, 23)
        Me.TextBox3.TabIndex = 257
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'TabClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(766, 465)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.LabelvALORnOTA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ButtonSAlvar)
        Me.Controls.Add(Me.ButtonNovo)
        Me.Controls.Add(InscricaoEstadClienteLabel)
        Me.Controls.Add(Me.InscricaoEstadClienteTextBox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PanelEmpresa)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ButtonSeleciona)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(CodMunicipioClienteLabel)
        Me.Controls.Add(Me.CodMunicipioClienteTextBox)
        Me.Controls.Add(CGCClienteLabel)
        Me.Controls.Add(Me.CGCClienteTextBox)
        Me.Controls.Add(TelefoneClienteLabel)
        Me.Controls.Add(Me.TelefoneClienteTextBox)
        Me.Controls.Add(CepClienteLabel)
        Me.Controls.Add(Me.CepClienteTextBox)
        Me.Controls.Add(EstadoClienteLabel)
        Me.Controls.Add(Me.EstadoClienteComboBox)
        Me.Controls.Add(CidadeClienteLabel)
        Me.Controls.Add(Me.CidadeClienteTextBox)
        Me.Controls.Add(BairroClienteLabel)
        Me.Controls.Add(Me.BairroClienteTextBox)
        Me.Controls.Add(EnderecoClienteLabel)
        Me.Controls.Add(Me.EnderecoClienteTextBox)
        Me.Controls.Add(NomeClienteLabel)
        Me.Controls.Add(Me.NomeClienteTextBox)
        Me.Controls.Add(CodigoClienteLabel)
        Me.Controls.Add(Me.CodigoClienteTextBox)
        Me.Controls.Add(ControleClienteLabel)
        Me.Controls.Add(Me.ControleClienteTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Name = "TabClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TabClientes"
        Me.TopMost = True
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEmpresa.ResumeLayout(False)
        Me.PanelEmpresa.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents _OBSATODataSet As TelreRio._OBSATODataSet
    Friend WithEvents TAB_CLIENTEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_CLIENTETableAdapter As TelreRio._OBSATODataSetTableAdapters.TAB_CLIENTETableAdapter
    Friend WithEvents TableAdapterManager As TelreRio._OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents ControleClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodigoClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BairroClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CidadeClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstadoClienteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CepClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefoneClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CGCClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodMunicipioClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonSeleciona As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents PanelEmpresa As System.Windows.Forms.Panel
    Friend WithEvents LabelcadClientes As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InscricaoEstadClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNovo As System.Windows.Forms.Button
    Friend WithEvents ButtonSAlvar As System.Windows.Forms.Button
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents SelecionarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelvALORnOTA As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
End Class
