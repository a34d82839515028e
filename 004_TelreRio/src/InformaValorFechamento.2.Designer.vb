Partial Class InformaValorFechamento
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
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_FORMA_PAG_RECBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_FORMA_PAG_RECTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_FORMA_PAG_RECTableAdapter()
        Me.TAB_CAIXA1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_CAIXA1TableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_CAIXA1TableAdapter()
        Me.TABUSUARIOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_USUARIOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_USUARIOSTableAdapter()
        Me.TAB_VENDA_PAGAMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_VENDA_PAGAMENTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TAB_FORMA_PAG_RECDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TAB_VENDADataGridView = New System.Windows.Forms.DataGridView()
        Me.FormasPagVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalComDescVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PedidoVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalComDescVendaTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxUSUARIO = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBoxnAbertura = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.LabelValorPorForma = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LabelStatuscaixa = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelDinheiro = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSomarDaTabelaPag = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPorPDV = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TAB_VENDA_PAGAMENTOSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SituacaoPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlePagTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoPagTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoPagTextBox = New System.Windows.Forms.TextBox()
        Me.ValorEntraPagTextBox = New System.Windows.Forms.TextBox()
        Me.ValorSaiPagTextBox = New System.Windows.Forms.TextBox()
        Me.ValorSaldoPagTextBox = New System.Windows.Forms.TextBox()
        Me.DescontosPagTextBox = New System.Windows.Forms.TextBox()
        Me.PedidoVendaPagTextBox = New System.Windows.Forms.TextBox()
        Me.StatusVendaPagTextBox = New System.Windows.Forms.TextBox()
        Me.MaquinaPagTextBox = New System.Windows.Forms.TextBox()
        Me.DataPagMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.GeraContaPagCheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ControleCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.DataAberCaixa1MaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.StatusCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.OperadorAberCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.ComputadorCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.TotalDeEntradasCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.SuprimentoCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.SangriaCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ControlePagRecTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoFormaPagTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoFormaPagTextBox = New System.Windows.Forms.TextBox()
        Me.EntradasResumoCxTextBox = New System.Windows.Forms.TextBox()
        Me.SaidasResumoCxTextBox = New System.Windows.Forms.TextBox()
        Me.SaldosResumoCxTextBox = New System.Windows.Forms.TextBox()
        Me.TotaisPrazoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.GerarContaCheckBox = New System.Windows.Forms.CheckBox()
        Me.OcultaNaVendaCheckBox = New System.Windows.Forms.CheckBox()
        Me.OcultaNaCompraCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_FORMA_PAG_RECBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABUSUARIOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_FORMA_PAG_RECDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.TAB_VENDADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_FORMA_PAG_RECBindingSource
        '
        Me.TAB_FORMA_PAG_RECBindingSource.DataMember = "TAB_FORMA_PAG_REC"
        Me.TAB_FORMA_PAG_RECBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_FORMA_PAG_RECTableAdapter
        '
        Me.TAB_FORMA_PAG_RECTableAdapter.ClearBeforeFill = True
        '
        'TAB_CAIXA1BindingSource
        '
        Me.TAB_CAIXA1BindingSource.DataMember = "TAB_CAIXA1"
        Me.TAB_CAIXA1BindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_CAIXA1TableAdapter
        '
        Me.TAB_CAIXA1TableAdapter.ClearBeforeFill = True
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
        'TAB_VENDA_PAGAMENTOSBindingSource
        '
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataMember = "TAB_VENDA_PAGAMENTOS"
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_VENDA_PAGAMENTOSTableAdapter
        '
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TAB_FORMA_PAG_RECTableAdapter = Me.TAB_FORMA_PAG_RECTableAdapter
        Me.TableAdapterManager.TAB_FORNECEDORTableAdapter = Nothing
        Me.TableAdapterManager.TAB_HAVER_RECTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PAGARTableAdapter = Nothing
        Me.TableAdapterManager.TAB_PRODUTOS_SUBSTTableAdapter = Nothing
        Me.TableAdapterManager.TAB_RECEBERTableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Me.TAB_USUARIOSTableAdapter
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Me.TAB_VENDA_PAGAMENTOSTableAdapter
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 698)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TAB_FORMA_PAG_RECDataGridView)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.ComboBoxUSUARIO)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.ComboBoxnAbertura)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.LabelValorPorForma)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.LabelStatuscaixa)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.LabelDinheiro)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBoxSomarDaTabelaPag)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBoxPorPDV)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 674)
        Me.Panel1.TabIndex = 2
        '
        'TAB_FORMA_PAG_RECDataGridView
        '
        Me.TAB_FORMA_PAG_RECDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TAB_FORMA_PAG_RECDataGridView.AllowUserToAddRows = False
        Me.TAB_FORMA_PAG_RECDataGridView.AllowUserToDeleteRows = False
        Me.TAB_FORMA_PAG_RECDataGridView.AutoGenerateColumns = False
        Me.TAB_FORMA_PAG_RECDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_FORMA_PAG_RECDataGridView.DataSource = Me.TAB_FORMA_PAG_RECBindingSource
        Me.TAB_FORMA_PAG_RECDataGridView.Location = New System.Drawing.Point(10, 10)
        Me.TAB_FORMA_PAG_RECDataGridView.Name = "TAB_FORMA_PAG_RECDataGridView"
        Me.TAB_FORMA_PAG_RECDataGridView.Size = New System.Drawing.Size(330, 220)
        Me.TAB_FORMA_PAG_RECDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DescricaoFormaPag"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Forma de Pagamento"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 170
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "EntradasResumoCx"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Valor"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 100
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TAB_VENDADataGridView)
        Me.Panel5.Controls.Add(Me.TotalComDescVendaTextBox)
        Me.Panel5.Location = New System.Drawing.Point(10, 236)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(330, 126)
        Me.Panel5.TabIndex = 1
        '
        'TAB_VENDADataGridView
        '
        Me.TAB_VENDADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FormasPagVenda, Me.TotalComDescVenda, Me.PedidoVenda})
        Me.TAB_VENDADataGridView.AllowUserToAddRows = False
        Me.TAB_VENDADataGridView.AllowUserToDeleteRows = False
        Me.TAB_VENDADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDADataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TAB_VENDADataGridView.Name = "TAB_VENDADataGridView"
        Me.TAB_VENDADataGridView.Size = New System.Drawing.Size(330, 96)
        Me.TAB_VENDADataGridView.TabIndex = 0
        '
        'FormasPagVenda
        '
        Me.FormasPagVenda.DataPropertyName = "FormasPagVenda"
        Me.FormasPagVenda.HeaderText = "Forma"
        Me.FormasPagVenda.Name = "FormasPagVenda"
        '
        'TotalComDescVenda
        '
        Me.TotalComDescVenda.DataPropertyName = "TotalComDescVenda"
        Me.TotalComDescVenda.HeaderText = "Total"
        Me.TotalComDescVenda.Name = "TotalComDescVenda"
        '
        'PedidoVenda
        '
        Me.PedidoVenda.DataPropertyName = "PedidoVenda"
        Me.PedidoVenda.HeaderText = "Pedido"
        Me.PedidoVenda.Name = "PedidoVenda"
        '
        'TotalComDescVendaTextBox
        '
        Me.TotalComDescVendaTextBox.Location = New System.Drawing.Point(0, 100)
        Me.TotalComDescVendaTextBox.Name = "TotalComDescVendaTextBox"
        Me.TotalComDescVendaTextBox.Size = New System.Drawing.Size(110, 23)
        Me.TotalComDescVendaTextBox.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(356, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Período de"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(446, 10)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 23)
        Me.DateTimePicker1.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(566, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "até"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(600, 10)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 23)
        Me.DateTimePicker2.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(356, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Operador"
        '
        'ComboBoxUSUARIO
        '
        Me.ComboBoxUSUARIO.DataSource = Me.TABUSUARIOSBindingSource
        Me.ComboBoxUSUARIO.DisplayMember = "Usuario"
        Me.ComboBoxUSUARIO.FormattingEnabled = True
        Me.ComboBoxUSUARIO.Location = New System.Drawing.Point(446, 42)
        Me.ComboBoxUSUARIO.Name = "ComboBoxUSUARIO"
        Me.ComboBoxUSUARIO.Size = New System.Drawing.Size(150, 23)
        Me.ComboBoxUSUARIO.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(606, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Abertura"
        '
        'ComboBoxnAbertura
        '
        Me.ComboBoxnAbertura.Items.AddRange(New Object() {"TODOS"})
        Me.ComboBoxnAbertura.FormattingEnabled = True
        Me.ComboBoxnAbertura.Location = New System.Drawing.Point(670, 42)
        Me.ComboBoxnAbertura.Name = "ComboBoxnAbertura"
        Me.ComboBoxnAbertura.Size = New System.Drawing.Size(80, 23)
        Me.ComboBoxnAbertura.TabIndex = 9
        Me.ComboBoxnAbertura.Text = "TODOS"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(356, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Computador"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"TODOS"})
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(446, 74)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 23)
        Me.ComboBox2.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(606, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Forma"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.TAB_FORMA_PAG_RECBindingSource
        Me.ComboBox1.DisplayMember = "DescricaoFormaPag"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(670, 74)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 23)
        Me.ComboBox1.TabIndex = 13
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(760, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(110, 28)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "Pesquisar"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(760, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 28)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Por Operador"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(876, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 28)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Somar Forma"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(876, 40)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button9.TabIndex = 17
        Me.Button9.Text = "Somar Operador"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'LabelValorPorForma
        '
        Me.LabelValorPorForma.AutoSize = True
        Me.LabelValorPorForma.Location = New System.Drawing.Point(830, 77)
        Me.LabelValorPorForma.Name = "LabelValorPorForma"
        Me.LabelValorPorForma.TabIndex = 18
        Me.LabelValorPorForma.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(356, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Status do caixa:"
        '
        'LabelStatuscaixa
        '
        Me.LabelStatuscaixa.AutoSize = True
        Me.LabelStatuscaixa.Location = New System.Drawing.Point(466, 112)
        Me.LabelStatuscaixa.Name = "LabelStatuscaixa"
        Me.LabelStatuscaixa.TabIndex = 20
        Me.LabelStatuscaixa.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(356, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Total das vendas:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(496, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "0,00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(356, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Suprimento:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SuprimentoCaixa1", True))
        Me.Label9.Location = New System.Drawing.Point(496, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "0,00"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(356, 192)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Sangrias:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SangriaCaixa1", True))
        Me.Label10.Location = New System.Drawing.Point(496, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "0,00"
        '
        'LabelDinheiro
        '
        Me.LabelDinheiro.AutoSize = True
        Me.LabelDinheiro.Location = New System.Drawing.Point(496, 216)
        Me.LabelDinheiro.Name = "LabelDinheiro"
        Me.LabelDinheiro.TabIndex = 27
        Me.LabelDinheiro.Text = "0,00"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(600, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Valor informado (contado no caixa)"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(600, 132)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 29)
        Me.TextBox1.TabIndex = 29
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(770, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 29)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Calcular"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(600, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Diferença:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(680, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "0,00"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(356, 244)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 33
        Me.CheckBox1.Text = "Somar todas as formas no total"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(606, 244)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 34
        Me.CheckBox2.Text = "Diferença só do dinheiro"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBoxSomarDaTabelaPag
        '
        Me.CheckBoxSomarDaTabelaPag.AutoSize = True
        Me.CheckBoxSomarDaTabelaPag.Location = New System.Drawing.Point(356, 268)
        Me.CheckBoxSomarDaTabelaPag.Name = "CheckBoxSomarDaTabelaPag"
        Me.CheckBoxSomarDaTabelaPag.TabIndex = 35
        Me.CheckBoxSomarDaTabelaPag.Text = "Somar da tabela de pagamentos"
        Me.CheckBoxSomarDaTabelaPag.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(606, 268)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 36
        Me.CheckBox3.Text = "Habilita troca de turno"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBoxPorPDV
        '
        Me.CheckBoxPorPDV.AutoSize = True
        Me.CheckBoxPorPDV.Location = New System.Drawing.Point(356, 292)
        Me.CheckBoxPorPDV.Name = "CheckBoxPorPDV"
        Me.CheckBoxPorPDV.TabIndex = 37
        Me.CheckBoxPorPDV.Text = "Por PDV"
        Me.CheckBoxPorPDV.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(356, 318)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 40)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "&Fechar Caixa"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(484, 318)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(122, 40)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "&Imprimir"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(612, 318)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(122, 40)
        Me.Button10.TabIndex = 40
        Me.Button10.Text = "PI&X"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(740, 318)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(122, 40)
        Me.Button7.TabIndex = 41
        Me.Button7.Text = "Refazer Pagamentos"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(868, 318)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(122, 40)
        Me.Button8.TabIndex = 42
        Me.Button8.Text = "Desfazer Fechamento"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TAB_VENDA_PAGAMENTOSDataGridView)
        Me.Panel4.Controls.Add(Me.ControlePagTextBox)
        Me.Panel4.Controls.Add(Me.CodigoPagTextBox)
        Me.Panel4.Controls.Add(Me.DescricaoPagTextBox)
        Me.Panel4.Controls.Add(Me.ValorEntraPagTextBox)
        Me.Panel4.Controls.Add(Me.ValorSaiPagTextBox)
        Me.Panel4.Controls.Add(Me.ValorSaldoPagTextBox)
        Me.Panel4.Controls.Add(Me.DescontosPagTextBox)
        Me.Panel4.Controls.Add(Me.PedidoVendaPagTextBox)
        Me.Panel4.Controls.Add(Me.StatusVendaPagTextBox)
        Me.Panel4.Controls.Add(Me.MaquinaPagTextBox)
        Me.Panel4.Controls.Add(Me.DataPagMaskedTextBox)
        Me.Panel4.Controls.Add(Me.GeraContaPagCheckBox)
        Me.Panel4.Location = New System.Drawing.Point(10, 370)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(980, 198)
        Me.Panel4.TabIndex = 43
        '
        'TAB_VENDA_PAGAMENTOSDataGridView
        '
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn10, Me.SituacaoPag})
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToAddRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToDeleteRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PAGAMENTOSDataGridView.DataSource = Me.TAB_VENDA_PAGAMENTOSBindingSource
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Name = "TAB_VENDA_PAGAMENTOSDataGridView"
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Size = New System.Drawing.Size(980, 136)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DescricaoPag"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DescricaoPag"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ValorEntraPag"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ValorEntraPag"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ValorSaiPag"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ValorSaiPag"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ValorSaldoPag"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ValorSaldoPag"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DescontosPag"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DescontosPag"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "GeraContaPag"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "GeraContaPag"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PedidoVendaPag"
        Me.DataGridViewTextBoxColumn8.HeaderText = "PedidoVendaPag"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "StatusVendaPag"
        Me.DataGridViewTextBoxColumn9.HeaderText = "StatusVendaPag"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MaquinaPag"
        Me.DataGridViewTextBoxColumn11.HeaderText = "MaquinaPag"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DataPag"
        Me.DataGridViewTextBoxColumn12.HeaderText = "DataPag"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Historico"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Historico"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CodigoPag"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CodigoPag"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'SituacaoPag
        '
        Me.SituacaoPag.DataPropertyName = "SituacaoPag"
        Me.SituacaoPag.HeaderText = "SituacaoPag"
        Me.SituacaoPag.Name = "SituacaoPag"
        '
        'ControlePagTextBox
        '
        Me.ControlePagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ControlePag", True))
        Me.ControlePagTextBox.Location = New System.Drawing.Point(0, 142)
        Me.ControlePagTextBox.Name = "ControlePagTextBox"
        Me.ControlePagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.ControlePagTextBox.TabIndex = 1
        '
        'CodigoPagTextBox
        '
        Me.CodigoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "CodigoPag", True))
        Me.CodigoPagTextBox.Location = New System.Drawing.Point(116, 142)
        Me.CodigoPagTextBox.Name = "CodigoPagTextBox"
        Me.CodigoPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.CodigoPagTextBox.TabIndex = 2
        '
        'DescricaoPagTextBox
        '
        Me.DescricaoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DescricaoPag", True))
        Me.DescricaoPagTextBox.Location = New System.Drawing.Point(232, 142)
        Me.DescricaoPagTextBox.Name = "DescricaoPagTextBox"
        Me.DescricaoPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.DescricaoPagTextBox.TabIndex = 3
        '
        'ValorEntraPagTextBox
        '
        Me.ValorEntraPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorEntraPag", True))
        Me.ValorEntraPagTextBox.Location = New System.Drawing.Point(348, 142)
        Me.ValorEntraPagTextBox.Name = "ValorEntraPagTextBox"
        Me.ValorEntraPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.ValorEntraPagTextBox.TabIndex = 4
        '
        'ValorSaiPagTextBox
        '
        Me.ValorSaiPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorSaiPag", True))
        Me.ValorSaiPagTextBox.Location = New System.Drawing.Point(464, 142)
        Me.ValorSaiPagTextBox.Name = "ValorSaiPagTextBox"
        Me.ValorSaiPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.ValorSaiPagTextBox.TabIndex = 5
        '
        'ValorSaldoPagTextBox
        '
        Me.ValorSaldoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorSaldoPag", True))
        Me.ValorSaldoPagTextBox.Location = New System.Drawing.Point(580, 142)
        Me.ValorSaldoPagTextBox.Name = "ValorSaldoPagTextBox"
        Me.ValorSaldoPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.ValorSaldoPagTextBox.TabIndex = 6
        '
        'DescontosPagTextBox
        '
        Me.DescontosPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DescontosPag", True))
        Me.DescontosPagTextBox.Location = New System.Drawing.Point(696, 142)
        Me.DescontosPagTextBox.Name = "DescontosPagTextBox"
        Me.DescontosPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.DescontosPagTextBox.TabIndex = 7
        '
        'PedidoVendaPagTextBox
        '
        Me.PedidoVendaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "PedidoVendaPag", True))
        Me.PedidoVendaPagTextBox.Location = New System.Drawing.Point(812, 142)
        Me.PedidoVendaPagTextBox.Name = "PedidoVendaPagTextBox"
        Me.PedidoVendaPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.PedidoVendaPagTextBox.TabIndex = 8
        '
        'StatusVendaPagTextBox
        '
        Me.StatusVendaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "StatusVendaPag", True))
        Me.StatusVendaPagTextBox.Location = New System.Drawing.Point(0, 170)
        Me.StatusVendaPagTextBox.Name = "StatusVendaPagTextBox"
        Me.StatusVendaPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.StatusVendaPagTextBox.TabIndex = 9
        '
        'MaquinaPagTextBox
        '
        Me.MaquinaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "MaquinaPag", True))
        Me.MaquinaPagTextBox.Location = New System.Drawing.Point(116, 170)
        Me.MaquinaPagTextBox.Name = "MaquinaPagTextBox"
        Me.MaquinaPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.MaquinaPagTextBox.TabIndex = 10
        '
        'DataPagMaskedTextBox
        '
        Me.DataPagMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DataPag", True))
        Me.DataPagMaskedTextBox.Location = New System.Drawing.Point(232, 170)
        Me.DataPagMaskedTextBox.Name = "DataPagMaskedTextBox"
        Me.DataPagMaskedTextBox.Size = New System.Drawing.Size(110, 23)
        Me.DataPagMaskedTextBox.TabIndex = 11
        '
        'GeraContaPagCheckBox
        '
        Me.GeraContaPagCheckBox.AutoSize = True
        Me.GeraContaPagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_VENDA_PAGAMENTOSBindingSource, "GeraContaPag", True))
        Me.GeraContaPagCheckBox.Location = New System.Drawing.Point(348, 170)
        Me.GeraContaPagCheckBox.Name = "GeraContaPagCheckBox"
        Me.GeraContaPagCheckBox.TabIndex = 12
        Me.GeraContaPagCheckBox.Text = "GeraContaPag"
        Me.GeraContaPagCheckBox.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ControleCaixa1TextBox)
        Me.Panel3.Controls.Add(Me.DataAberCaixa1MaskedTextBox)
        Me.Panel3.Controls.Add(Me.StatusCaixa1TextBox)
        Me.Panel3.Controls.Add(Me.OperadorAberCaixa1TextBox)
        Me.Panel3.Controls.Add(Me.ComputadorCaixa1TextBox)
        Me.Panel3.Controls.Add(Me.TotalDeEntradasCaixa1TextBox)
        Me.Panel3.Controls.Add(Me.SuprimentoCaixa1TextBox)
        Me.Panel3.Controls.Add(Me.SangriaCaixa1TextBox)
        Me.Panel3.Location = New System.Drawing.Point(10, 572)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 30)
        Me.Panel3.TabIndex = 44
        '
        'ControleCaixa1TextBox
        '
        Me.ControleCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "ControleCaixa1", True))
        Me.ControleCaixa1TextBox.Location = New System.Drawing.Point(0, 3)
        Me.ControleCaixa1TextBox.Name = "ControleCaixa1TextBox"
        Me.ControleCaixa1TextBox.Size = New System.Drawing.Size(110, 23)
        Me.ControleCaixa1TextBox.TabIndex = 0
        '
        'DataAberCaixa1MaskedTextBox
        '
        Me.DataAberCaixa1MaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "DataAberCaixa1", True))
        Me.DataAberCaixa1MaskedTextBox.Location = New System.Drawing.Point(116, 3)
        Me.DataAberCaixa1MaskedTextBox.Name = "DataAberCaixa1MaskedTextBox"
        Me.DataAberCaixa1MaskedTextBox.Size = New System.Drawing.Size(110, 23)
        Me.DataAberCaixa1MaskedTextBox.TabIndex = 1
        '
        'StatusCaixa1TextBox
        '
        Me.StatusCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "StatusCaixa1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StatusCaixa1TextBox.Location = New System.Drawing.Point(232, 3)
        Me.StatusCaixa1TextBox.Name = "StatusCaixa1TextBox"
        Me.StatusCaixa1TextBox.Size = New System.Drawing.Size(110, 23)
        Me.StatusCaixa1TextBox.TabIndex = 2
        '
        'OperadorAberCaixa1TextBox
        '
        Me.OperadorAberCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.OperadorAberCaixa1TextBox.Location = New System.Drawing.Point(348, 3)
        Me.OperadorAberCaixa1TextBox.Name = "OperadorAberCaixa1TextBox"
        Me.OperadorAberCaixa1TextBox.Size = New System.Drawing.Size(110, 23)
        Me.OperadorAberCaixa1TextBox.TabIndex = 3
        '
        'ComputadorCaixa1TextBox
        '
        Me.ComputadorCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "ComputadorCaixa1", True))
        Me.ComputadorCaixa1TextBox.Location = New System.Drawing.Point(464, 3)
        Me.ComputadorCaixa1TextBox.Name = "ComputadorCaixa1TextBox"
        Me.ComputadorCaixa1TextBox.Size = New System.Drawing.Size(110, 23)
        Me.ComputadorCaixa1TextBox.TabIndex = 4
        '
        'TotalDeEntradasCaixa1TextBox
        '
        Me.TotalDeEntradasCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "TotalDeEntradasCaixa1", True))
        Me.TotalDeEntradasCaixa1TextBox.Location = New System.Drawing.Point(580, 3)
        Me.TotalDeEntradasCaixa1TextBox.Name = "TotalDeEntradasCaixa1TextBox"
        Me.TotalDeEntradasCaixa1TextBox.Size = New System.Drawing.Size(110, 23)
        Me.TotalDeEntradasCaixa1TextBox.TabIndex = 5
        '
        'SuprimentoCaixa1TextBox
        '
        Me.SuprimentoCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SuprimentoCaixa1", True))
        Me.SuprimentoCaixa1TextBox.Location = New System.Drawing.Point(696, 3)
        Me.SuprimentoCaixa1TextBox.Name = "SuprimentoCaixa1TextBox"
        Me.SuprimentoCaixa1TextBox.Size = New System.Drawing.Size(110, 23)
        Me.SuprimentoCaixa1TextBox.TabIndex = 6
        '
        'SangriaCaixa1TextBox
        '
        Me.SangriaCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SangriaCaixa1", True))
        Me.SangriaCaixa1TextBox.Location = New System.Drawing.Point(812, 3)
        Me.SangriaCaixa1TextBox.Name = "SangriaCaixa1TextBox"
        Me.SangriaCaixa1TextBox.Size = New System.Drawing.Size(110, 23)
        Me.SangriaCaixa1TextBox.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ControlePagRecTextBox)
        Me.Panel2.Controls.Add(Me.DescricaoFormaPagTextBox)
        Me.Panel2.Controls.Add(Me.DescontoFormaPagTextBox)
        Me.Panel2.Controls.Add(Me.EntradasResumoCxTextBox)
        Me.Panel2.Controls.Add(Me.SaidasResumoCxTextBox)
        Me.Panel2.Controls.Add(Me.SaldosResumoCxTextBox)
        Me.Panel2.Controls.Add(Me.TotaisPrazoVendaTextBox)
        Me.Panel2.Controls.Add(Me.GerarContaCheckBox)
        Me.Panel2.Controls.Add(Me.OcultaNaVendaCheckBox)
        Me.Panel2.Controls.Add(Me.OcultaNaCompraCheckBox)
        Me.Panel2.Location = New System.Drawing.Point(10, 606)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 58)
        Me.Panel2.TabIndex = 45
        '
        'ControlePagRecTextBox
        '
        Me.ControlePagRecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "ControlePagRec", True))
        Me.ControlePagRecTextBox.Location = New System.Drawing.Point(0, 3)
        Me.ControlePagRecTextBox.Name = "ControlePagRecTextBox"
        Me.ControlePagRecTextBox.Size = New System.Drawing.Size(110, 23)
        Me.ControlePagRecTextBox.TabIndex = 0
        '
        'DescricaoFormaPagTextBox
        '
        Me.DescricaoFormaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "DescricaoFormaPag", True))
        Me.DescricaoFormaPagTextBox.Location = New System.Drawing.Point(116, 3)
        Me.DescricaoFormaPagTextBox.Name = "DescricaoFormaPagTextBox"
        Me.DescricaoFormaPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.DescricaoFormaPagTextBox.TabIndex = 1
        '
        'DescontoFormaPagTextBox
        '
        Me.DescontoFormaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "DescontoFormaPag", True))
        Me.DescontoFormaPagTextBox.Location = New System.Drawing.Point(232, 3)
        Me.DescontoFormaPagTextBox.Name = "DescontoFormaPagTextBox"
        Me.DescontoFormaPagTextBox.Size = New System.Drawing.Size(110, 23)
        Me.DescontoFormaPagTextBox.TabIndex = 2
        '
        'EntradasResumoCxTextBox
        '
        Me.EntradasResumoCxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "EntradasResumoCx", True))
        Me.EntradasResumoCxTextBox.Location = New System.Drawing.Point(348, 3)
        Me.EntradasResumoCxTextBox.Name = "EntradasResumoCxTextBox"
        Me.EntradasResumoCxTextBox.Size = New System.Drawing.Size(110, 23)
        Me.EntradasResumoCxTextBox.TabIndex = 3
        '
        'SaidasResumoCxTextBox
        '
        Me.SaidasResumoCxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "SaidasResumoCx", True))
        Me.SaidasResumoCxTextBox.Location = New System.Drawing.Point(464, 3)
        Me.SaidasResumoCxTextBox.Name = "SaidasResumoCxTextBox"
        Me.SaidasResumoCxTextBox.Size = New System.Drawing.Size(110, 23)
        Me.SaidasResumoCxTextBox.TabIndex = 4
        '
        'SaldosResumoCxTextBox
        '
        Me.SaldosResumoCxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "SaldosResumoCx", True))
        Me.SaldosResumoCxTextBox.Location = New System.Drawing.Point(580, 3)
        Me.SaldosResumoCxTextBox.Name = "SaldosResumoCxTextBox"
        Me.SaldosResumoCxTextBox.Size = New System.Drawing.Size(110, 23)
        Me.SaldosResumoCxTextBox.TabIndex = 5
        '
        'TotaisPrazoVendaTextBox
        '
        Me.TotaisPrazoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "TotaisPrazoVenda", True))
        Me.TotaisPrazoVendaTextBox.Location = New System.Drawing.Point(696, 3)
        Me.TotaisPrazoVendaTextBox.Name = "TotaisPrazoVendaTextBox"
        Me.TotaisPrazoVendaTextBox.Size = New System.Drawing.Size(110, 23)
        Me.TotaisPrazoVendaTextBox.TabIndex = 6
        '
        'GerarContaCheckBox
        '
        Me.GerarContaCheckBox.AutoSize = True
        Me.GerarContaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_FORMA_PAG_RECBindingSource, "GerarConta", True))
        Me.GerarContaCheckBox.Location = New System.Drawing.Point(812, 3)
        Me.GerarContaCheckBox.Name = "GerarContaCheckBox"
        Me.GerarContaCheckBox.TabIndex = 7
        Me.GerarContaCheckBox.Text = "GerarConta"
        Me.GerarContaCheckBox.UseVisualStyleBackColor = True
        '
        'OcultaNaVendaCheckBox
        '
        Me.OcultaNaVendaCheckBox.AutoSize = True
        Me.OcultaNaVendaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_FORMA_PAG_RECBindingSource, "OcultaNaVenda", True))
        Me.OcultaNaVendaCheckBox.Location = New System.Drawing.Point(0, 31)
        Me.OcultaNaVendaCheckBox.Name = "OcultaNaVendaCheckBox"
        Me.OcultaNaVendaCheckBox.TabIndex = 8
        Me.OcultaNaVendaCheckBox.Text = "OcultaNaVenda"
        Me.OcultaNaVendaCheckBox.UseVisualStyleBackColor = True
        '
        'OcultaNaCompraCheckBox
        '
        Me.OcultaNaCompraCheckBox.AutoSize = True
        Me.OcultaNaCompraCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_FORMA_PAG_RECBindingSource, "OcultaNaCompra", True))
        Me.OcultaNaCompraCheckBox.Location = New System.Drawing.Point(116, 31)
        Me.OcultaNaCompraCheckBox.Name = "OcultaNaCompraCheckBox"
        Me.OcultaNaCompraCheckBox.TabIndex = 9
        Me.OcultaNaCompraCheckBox.Text = "OcultaNaCompra"
        Me.OcultaNaCompraCheckBox.UseVisualStyleBackColor = True
        '
        'InformaValorFechamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 720)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "InformaValorFechamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fechamento do Caixa"
        Me.TopMost = True
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_FORMA_PAG_RECBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABUSUARIOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_FORMA_PAG_RECDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.TAB_VENDADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
