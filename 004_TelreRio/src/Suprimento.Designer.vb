<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Suprimento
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TotalDeEntradasCaixa1Label As System.Windows.Forms.Label
        Dim ControleCaixa1Label As System.Windows.Forms.Label
        Dim DataAberCaixa1Label As System.Windows.Forms.Label
        Dim StatusCaixa1Label As System.Windows.Forms.Label
        Dim OperadorAberCaixa1Label As System.Windows.Forms.Label
        Dim SuprimentoCaixa1Label As System.Windows.Forms.Label
        Dim SangriaCaixa1Label As System.Windows.Forms.Label
        Dim ComputadorCaixa1Label As System.Windows.Forms.Label
        Dim ControlePagLabel As System.Windows.Forms.Label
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
        Dim SituacaoPagLabel As System.Windows.Forms.Label
        Dim TipoOperacaoPagLabel As System.Windows.Forms.Label
        Dim CodigoPagLabel As System.Windows.Forms.Label
        Dim NrAberturaCaixa1Label As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NrAberturaCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.TAB_CAIXA1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TotalDeEntradasCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.ControleCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.DataAberCaixa1MaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.StatusCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.OperadorAberCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.SuprimentoCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.SangriaCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.ComputadorCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TAB_CAIXA1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrAberturaCaixa1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ControlePagTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PAGAMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.SituacaoPagTextBox = New System.Windows.Forms.TextBox()
        Me.TipoOperacaoPagTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoPagTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_CAIXA1TableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_CAIXA1TableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter()
        Me.TextBoxnAbertura = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        TotalDeEntradasCaixa1Label = New System.Windows.Forms.Label()
        ControleCaixa1Label = New System.Windows.Forms.Label()
        DataAberCaixa1Label = New System.Windows.Forms.Label()
        StatusCaixa1Label = New System.Windows.Forms.Label()
        OperadorAberCaixa1Label = New System.Windows.Forms.Label()
        SuprimentoCaixa1Label = New System.Windows.Forms.Label()
        SangriaCaixa1Label = New System.Windows.Forms.Label()
        ComputadorCaixa1Label = New System.Windows.Forms.Label()
        ControlePagLabel = New System.Windows.Forms.Label()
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
        SituacaoPagLabel = New System.Windows.Forms.Label()
        TipoOperacaoPagLabel = New System.Windows.Forms.Label()
        CodigoPagLabel = New System.Windows.Forms.Label()
        NrAberturaCaixa1Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_CAIXA1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalDeEntradasCaixa1Label
        '
        TotalDeEntradasCaixa1Label.AutoSize = True
        TotalDeEntradasCaixa1Label.Location = New System.Drawing.Point(35, 18)
        TotalDeEntradasCaixa1Label.Name = "TotalDeEntradasCaixa1Label"
        TotalDeEntradasCaixa1Label.Size = New System.Drawing.Size(131, 13)
        TotalDeEntradasCaixa1Label.TabIndex = 0
        TotalDeEntradasCaixa1Label.Text = "Total De Entradas Caixa1:"
        '
        'ControleCaixa1Label
        '
        ControleCaixa1Label.AutoSize = True
        ControleCaixa1Label.Location = New System.Drawing.Point(35, 44)
        ControleCaixa1Label.Name = "ControleCaixa1Label"
        ControleCaixa1Label.Size = New System.Drawing.Size(84, 13)
        ControleCaixa1Label.TabIndex = 2
        ControleCaixa1Label.Text = "Controle Caixa1:"
        '
        'DataAberCaixa1Label
        '
        DataAberCaixa1Label.AutoSize = True
        DataAberCaixa1Label.Location = New System.Drawing.Point(35, 70)
        DataAberCaixa1Label.Name = "DataAberCaixa1Label"
        DataAberCaixa1Label.Size = New System.Drawing.Size(93, 13)
        DataAberCaixa1Label.TabIndex = 4
        DataAberCaixa1Label.Text = "Data Aber Caixa1:"
        '
        'StatusCaixa1Label
        '
        StatusCaixa1Label.AutoSize = True
        StatusCaixa1Label.Location = New System.Drawing.Point(35, 96)
        StatusCaixa1Label.Name = "StatusCaixa1Label"
        StatusCaixa1Label.Size = New System.Drawing.Size(75, 13)
        StatusCaixa1Label.TabIndex = 6
        StatusCaixa1Label.Text = "Status Caixa1:"
        '
        'OperadorAberCaixa1Label
        '
        OperadorAberCaixa1Label.AutoSize = True
        OperadorAberCaixa1Label.Location = New System.Drawing.Point(35, 122)
        OperadorAberCaixa1Label.Name = "OperadorAberCaixa1Label"
        OperadorAberCaixa1Label.Size = New System.Drawing.Size(114, 13)
        OperadorAberCaixa1Label.TabIndex = 8
        OperadorAberCaixa1Label.Text = "Operador Aber Caixa1:"
        '
        'SuprimentoCaixa1Label
        '
        SuprimentoCaixa1Label.AutoSize = True
        SuprimentoCaixa1Label.Location = New System.Drawing.Point(35, 148)
        SuprimentoCaixa1Label.Name = "SuprimentoCaixa1Label"
        SuprimentoCaixa1Label.Size = New System.Drawing.Size(98, 13)
        SuprimentoCaixa1Label.TabIndex = 10
        SuprimentoCaixa1Label.Text = "Suprimento Caixa1:"
        '
        'SangriaCaixa1Label
        '
        SangriaCaixa1Label.AutoSize = True
        SangriaCaixa1Label.Location = New System.Drawing.Point(35, 174)
        SangriaCaixa1Label.Name = "SangriaCaixa1Label"
        SangriaCaixa1Label.Size = New System.Drawing.Size(81, 13)
        SangriaCaixa1Label.TabIndex = 12
        SangriaCaixa1Label.Text = "Sangria Caixa1:"
        '
        'ComputadorCaixa1Label
        '
        ComputadorCaixa1Label.AutoSize = True
        ComputadorCaixa1Label.Location = New System.Drawing.Point(35, 200)
        ComputadorCaixa1Label.Name = "ComputadorCaixa1Label"
        ComputadorCaixa1Label.Size = New System.Drawing.Size(102, 13)
        ComputadorCaixa1Label.TabIndex = 14
        ComputadorCaixa1Label.Text = "Computador Caixa1:"
        '
        'ControlePagLabel
        '
        ControlePagLabel.AutoSize = True
        ControlePagLabel.Location = New System.Drawing.Point(29, 31)
        ControlePagLabel.Name = "ControlePagLabel"
        ControlePagLabel.Size = New System.Drawing.Size(71, 13)
        ControlePagLabel.TabIndex = 0
        ControlePagLabel.Text = "Controle Pag:"
        '
        'DescricaoPagLabel
        '
        DescricaoPagLabel.AutoSize = True
        DescricaoPagLabel.Location = New System.Drawing.Point(29, 57)
        DescricaoPagLabel.Name = "DescricaoPagLabel"
        DescricaoPagLabel.Size = New System.Drawing.Size(80, 13)
        DescricaoPagLabel.TabIndex = 2
        DescricaoPagLabel.Text = "Descricao Pag:"
        '
        'ValorEntraPagLabel
        '
        ValorEntraPagLabel.AutoSize = True
        ValorEntraPagLabel.Location = New System.Drawing.Point(29, 83)
        ValorEntraPagLabel.Name = "ValorEntraPagLabel"
        ValorEntraPagLabel.Size = New System.Drawing.Size(84, 13)
        ValorEntraPagLabel.TabIndex = 4
        ValorEntraPagLabel.Text = "Valor Entra Pag:"
        '
        'ValorSaiPagLabel
        '
        ValorSaiPagLabel.AutoSize = True
        ValorSaiPagLabel.Location = New System.Drawing.Point(29, 109)
        ValorSaiPagLabel.Name = "ValorSaiPagLabel"
        ValorSaiPagLabel.Size = New System.Drawing.Size(74, 13)
        ValorSaiPagLabel.TabIndex = 6
        ValorSaiPagLabel.Text = "Valor Sai Pag:"
        '
        'ValorSaldoPagLabel
        '
        ValorSaldoPagLabel.AutoSize = True
        ValorSaldoPagLabel.Location = New System.Drawing.Point(29, 135)
        ValorSaldoPagLabel.Name = "ValorSaldoPagLabel"
        ValorSaldoPagLabel.Size = New System.Drawing.Size(86, 13)
        ValorSaldoPagLabel.TabIndex = 8
        ValorSaldoPagLabel.Text = "Valor Saldo Pag:"
        '
        'DescontosPagLabel
        '
        DescontosPagLabel.AutoSize = True
        DescontosPagLabel.Location = New System.Drawing.Point(29, 161)
        DescontosPagLabel.Name = "DescontosPagLabel"
        DescontosPagLabel.Size = New System.Drawing.Size(83, 13)
        DescontosPagLabel.TabIndex = 10
        DescontosPagLabel.Text = "Descontos Pag:"
        '
        'GeraContaPagLabel
        '
        GeraContaPagLabel.AutoSize = True
        GeraContaPagLabel.Location = New System.Drawing.Point(29, 189)
        GeraContaPagLabel.Name = "GeraContaPagLabel"
        GeraContaPagLabel.Size = New System.Drawing.Size(86, 13)
        GeraContaPagLabel.TabIndex = 12
        GeraContaPagLabel.Text = "Gera Conta Pag:"
        '
        'PedidoVendaPagLabel
        '
        PedidoVendaPagLabel.AutoSize = True
        PedidoVendaPagLabel.Location = New System.Drawing.Point(29, 217)
        PedidoVendaPagLabel.Name = "PedidoVendaPagLabel"
        PedidoVendaPagLabel.Size = New System.Drawing.Size(99, 13)
        PedidoVendaPagLabel.TabIndex = 14
        PedidoVendaPagLabel.Text = "Pedido Venda Pag:"
        '
        'StatusVendaPagLabel
        '
        StatusVendaPagLabel.AutoSize = True
        StatusVendaPagLabel.Location = New System.Drawing.Point(29, 243)
        StatusVendaPagLabel.Name = "StatusVendaPagLabel"
        StatusVendaPagLabel.Size = New System.Drawing.Size(96, 13)
        StatusVendaPagLabel.TabIndex = 16
        StatusVendaPagLabel.Text = "Status Venda Pag:"
        '
        'MaquinaPagLabel
        '
        MaquinaPagLabel.AutoSize = True
        MaquinaPagLabel.Location = New System.Drawing.Point(29, 269)
        MaquinaPagLabel.Name = "MaquinaPagLabel"
        MaquinaPagLabel.Size = New System.Drawing.Size(73, 13)
        MaquinaPagLabel.TabIndex = 18
        MaquinaPagLabel.Text = "Maquina Pag:"
        '
        'DataPagLabel
        '
        DataPagLabel.AutoSize = True
        DataPagLabel.Location = New System.Drawing.Point(29, 295)
        DataPagLabel.Name = "DataPagLabel"
        DataPagLabel.Size = New System.Drawing.Size(55, 13)
        DataPagLabel.TabIndex = 20
        DataPagLabel.Text = "Data Pag:"
        '
        'HistoricoLabel
        '
        HistoricoLabel.AutoSize = True
        HistoricoLabel.Location = New System.Drawing.Point(29, 321)
        HistoricoLabel.Name = "HistoricoLabel"
        HistoricoLabel.Size = New System.Drawing.Size(51, 13)
        HistoricoLabel.TabIndex = 22
        HistoricoLabel.Text = "Historico:"
        '
        'SituacaoPagLabel
        '
        SituacaoPagLabel.AutoSize = True
        SituacaoPagLabel.Location = New System.Drawing.Point(29, 347)
        SituacaoPagLabel.Name = "SituacaoPagLabel"
        SituacaoPagLabel.Size = New System.Drawing.Size(74, 13)
        SituacaoPagLabel.TabIndex = 24
        SituacaoPagLabel.Text = "Situacao Pag:"
        '
        'TipoOperacaoPagLabel
        '
        TipoOperacaoPagLabel.AutoSize = True
        TipoOperacaoPagLabel.Location = New System.Drawing.Point(29, 373)
        TipoOperacaoPagLabel.Name = "TipoOperacaoPagLabel"
        TipoOperacaoPagLabel.Size = New System.Drawing.Size(103, 13)
        TipoOperacaoPagLabel.TabIndex = 26
        TipoOperacaoPagLabel.Text = "Tipo Operacao Pag:"
        '
        'CodigoPagLabel
        '
        CodigoPagLabel.AutoSize = True
        CodigoPagLabel.Location = New System.Drawing.Point(29, 399)
        CodigoPagLabel.Name = "CodigoPagLabel"
        CodigoPagLabel.Size = New System.Drawing.Size(65, 13)
        CodigoPagLabel.TabIndex = 28
        CodigoPagLabel.Text = "Codigo Pag:"
        '
        'NrAberturaCaixa1Label
        '
        NrAberturaCaixa1Label.AutoSize = True
        NrAberturaCaixa1Label.Location = New System.Drawing.Point(31, 246)
        NrAberturaCaixa1Label.Name = "NrAberturaCaixa1Label"
        NrAberturaCaixa1Label.Size = New System.Drawing.Size(99, 13)
        NrAberturaCaixa1Label.TabIndex = 16
        NrAberturaCaixa1Label.Text = "Nr Abertura Caixa1:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label1.Location = New System.Drawing.Point(16, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(514, 37)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Informar Valor Suprimento/Fundo Caixa"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox1.Location = New System.Drawing.Point(23, 131)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(490, 81)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "0,00"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Maroon
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(333, 450)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 43)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(545, 450)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 43)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label2.Location = New System.Drawing.Point(254, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "."
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel1.Controls.Add(NrAberturaCaixa1Label)
        Me.Panel1.Controls.Add(Me.NrAberturaCaixa1TextBox)
        Me.Panel1.Controls.Add(TotalDeEntradasCaixa1Label)
        Me.Panel1.Controls.Add(Me.TotalDeEntradasCaixa1TextBox)
        Me.Panel1.Controls.Add(ControleCaixa1Label)
        Me.Panel1.Controls.Add(Me.ControleCaixa1TextBox)
        Me.Panel1.Controls.Add(DataAberCaixa1Label)
        Me.Panel1.Controls.Add(Me.DataAberCaixa1MaskedTextBox)
        Me.Panel1.Controls.Add(StatusCaixa1Label)
        Me.Panel1.Controls.Add(Me.StatusCaixa1TextBox)
        Me.Panel1.Controls.Add(OperadorAberCaixa1Label)
        Me.Panel1.Controls.Add(Me.OperadorAberCaixa1TextBox)
        Me.Panel1.Controls.Add(SuprimentoCaixa1Label)
        Me.Panel1.Controls.Add(Me.SuprimentoCaixa1TextBox)
        Me.Panel1.Controls.Add(SangriaCaixa1Label)
        Me.Panel1.Controls.Add(Me.SangriaCaixa1TextBox)
        Me.Panel1.Controls.Add(ComputadorCaixa1Label)
        Me.Panel1.Controls.Add(Me.ComputadorCaixa1TextBox)
        Me.Panel1.Location = New System.Drawing.Point(107, 513)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 10)
        Me.Panel1.TabIndex = 18
        '
        'NrAberturaCaixa1TextBox
        '
        Me.NrAberturaCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "NrAberturaCaixa1", True))
        Me.NrAberturaCaixa1TextBox.Location = New System.Drawing.Point(136, 243)
        Me.NrAberturaCaixa1TextBox.Name = "NrAberturaCaixa1TextBox"
        Me.NrAberturaCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.NrAberturaCaixa1TextBox.TabIndex = 17
        '
        'TAB_CAIXA1BindingSource
        '
        Me.TAB_CAIXA1BindingSource.DataMember = "TAB_CAIXA1"
        Me.TAB_CAIXA1BindingSource.DataSource = Me._OBSATODataSet
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TotalDeEntradasCaixa1TextBox
        '
        Me.TotalDeEntradasCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "TotalDeEntradasCaixa1", True))
        Me.TotalDeEntradasCaixa1TextBox.Location = New System.Drawing.Point(172, 15)
        Me.TotalDeEntradasCaixa1TextBox.Name = "TotalDeEntradasCaixa1TextBox"
        Me.TotalDeEntradasCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalDeEntradasCaixa1TextBox.TabIndex = 1
        '
        'ControleCaixa1TextBox
        '
        Me.ControleCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "ControleCaixa1", True))
        Me.ControleCaixa1TextBox.Location = New System.Drawing.Point(172, 41)
        Me.ControleCaixa1TextBox.Name = "ControleCaixa1TextBox"
        Me.ControleCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.ControleCaixa1TextBox.TabIndex = 3
        '
        'DataAberCaixa1MaskedTextBox
        '
        Me.DataAberCaixa1MaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "DataAberCaixa1", True))
        Me.DataAberCaixa1MaskedTextBox.Location = New System.Drawing.Point(172, 67)
        Me.DataAberCaixa1MaskedTextBox.Name = "DataAberCaixa1MaskedTextBox"
        Me.DataAberCaixa1MaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DataAberCaixa1MaskedTextBox.TabIndex = 5
        '
        'StatusCaixa1TextBox
        '
        Me.StatusCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "StatusCaixa1", True))
        Me.StatusCaixa1TextBox.Location = New System.Drawing.Point(172, 93)
        Me.StatusCaixa1TextBox.Name = "StatusCaixa1TextBox"
        Me.StatusCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.StatusCaixa1TextBox.TabIndex = 7
        '
        'OperadorAberCaixa1TextBox
        '
        Me.OperadorAberCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.OperadorAberCaixa1TextBox.Location = New System.Drawing.Point(172, 119)
        Me.OperadorAberCaixa1TextBox.Name = "OperadorAberCaixa1TextBox"
        Me.OperadorAberCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.OperadorAberCaixa1TextBox.TabIndex = 9
        '
        'SuprimentoCaixa1TextBox
        '
        Me.SuprimentoCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SuprimentoCaixa1", True))
        Me.SuprimentoCaixa1TextBox.Location = New System.Drawing.Point(172, 145)
        Me.SuprimentoCaixa1TextBox.Name = "SuprimentoCaixa1TextBox"
        Me.SuprimentoCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.SuprimentoCaixa1TextBox.TabIndex = 11
        '
        'SangriaCaixa1TextBox
        '
        Me.SangriaCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SangriaCaixa1", True))
        Me.SangriaCaixa1TextBox.Location = New System.Drawing.Point(172, 171)
        Me.SangriaCaixa1TextBox.Name = "SangriaCaixa1TextBox"
        Me.SangriaCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.SangriaCaixa1TextBox.TabIndex = 13
        '
        'ComputadorCaixa1TextBox
        '
        Me.ComputadorCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "ComputadorCaixa1", True))
        Me.ComputadorCaixa1TextBox.Location = New System.Drawing.Point(172, 197)
        Me.ComputadorCaixa1TextBox.Name = "ComputadorCaixa1TextBox"
        Me.ComputadorCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.ComputadorCaixa1TextBox.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(2, 499)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 24)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(23, 389)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(659, 46)
        Me.TextBox2.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 346)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 40)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Descrição"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Location = New System.Drawing.Point(16, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 40)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Operador"
        '
        'TAB_CAIXA1DataGridView
        '
        Me.TAB_CAIXA1DataGridView.AllowUserToAddRows = False
        Me.TAB_CAIXA1DataGridView.AllowUserToDeleteRows = False
        Me.TAB_CAIXA1DataGridView.AutoGenerateColumns = False
        Me.TAB_CAIXA1DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CAIXA1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_CAIXA1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.NrAberturaCaixa1})
        Me.TAB_CAIXA1DataGridView.DataSource = Me.TAB_CAIXA1BindingSource
        Me.TAB_CAIXA1DataGridView.Location = New System.Drawing.Point(23, 232)
        Me.TAB_CAIXA1DataGridView.Name = "TAB_CAIXA1DataGridView"
        Me.TAB_CAIXA1DataGridView.ReadOnly = True
        Me.TAB_CAIXA1DataGridView.Size = New System.Drawing.Size(744, 111)
        Me.TAB_CAIXA1DataGridView.TabIndex = 22
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DataAberCaixa1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data abertura"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "StatusCaixa1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OperadorAberCaixa1"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Operador"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SuprimentoCaixa1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Suprimento"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SangriaCaixa1"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Sangria"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ComputadorCaixa1"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Computador"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'NrAberturaCaixa1
        '
        Me.NrAberturaCaixa1.DataPropertyName = "NrAberturaCaixa1"
        Me.NrAberturaCaixa1.HeaderText = "Nº Abertura"
        Me.NrAberturaCaixa1.Name = "NrAberturaCaixa1"
        Me.NrAberturaCaixa1.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(ControlePagLabel)
        Me.Panel2.Controls.Add(Me.ControlePagTextBox)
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
        Me.Panel2.Controls.Add(SituacaoPagLabel)
        Me.Panel2.Controls.Add(Me.SituacaoPagTextBox)
        Me.Panel2.Controls.Add(TipoOperacaoPagLabel)
        Me.Panel2.Controls.Add(Me.TipoOperacaoPagTextBox)
        Me.Panel2.Controls.Add(CodigoPagLabel)
        Me.Panel2.Controls.Add(Me.CodigoPagTextBox)
        Me.Panel2.Location = New System.Drawing.Point(313, 513)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 10)
        Me.Panel2.TabIndex = 23
        '
        'ControlePagTextBox
        '
        Me.ControlePagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ControlePag", True))
        Me.ControlePagTextBox.Location = New System.Drawing.Point(138, 28)
        Me.ControlePagTextBox.Name = "ControlePagTextBox"
        Me.ControlePagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ControlePagTextBox.TabIndex = 1
        '
        'TAB_VENDA_PAGAMENTOSBindingSource
        '
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataMember = "TAB_VENDA_PAGAMENTOS"
        Me.TAB_VENDA_PAGAMENTOSBindingSource.DataSource = Me._OBSATODataSet
        '
        'DescricaoPagTextBox
        '
        Me.DescricaoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DescricaoPag", True))
        Me.DescricaoPagTextBox.Location = New System.Drawing.Point(138, 54)
        Me.DescricaoPagTextBox.Name = "DescricaoPagTextBox"
        Me.DescricaoPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.DescricaoPagTextBox.TabIndex = 3
        '
        'ValorEntraPagTextBox
        '
        Me.ValorEntraPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorEntraPag", True))
        Me.ValorEntraPagTextBox.Location = New System.Drawing.Point(138, 80)
        Me.ValorEntraPagTextBox.Name = "ValorEntraPagTextBox"
        Me.ValorEntraPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ValorEntraPagTextBox.TabIndex = 5
        '
        'ValorSaiPagTextBox
        '
        Me.ValorSaiPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorSaiPag", True))
        Me.ValorSaiPagTextBox.Location = New System.Drawing.Point(138, 106)
        Me.ValorSaiPagTextBox.Name = "ValorSaiPagTextBox"
        Me.ValorSaiPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ValorSaiPagTextBox.TabIndex = 7
        '
        'ValorSaldoPagTextBox
        '
        Me.ValorSaldoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "ValorSaldoPag", True))
        Me.ValorSaldoPagTextBox.Location = New System.Drawing.Point(138, 132)
        Me.ValorSaldoPagTextBox.Name = "ValorSaldoPagTextBox"
        Me.ValorSaldoPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ValorSaldoPagTextBox.TabIndex = 9
        '
        'DescontosPagTextBox
        '
        Me.DescontosPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DescontosPag", True))
        Me.DescontosPagTextBox.Location = New System.Drawing.Point(138, 158)
        Me.DescontosPagTextBox.Name = "DescontosPagTextBox"
        Me.DescontosPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.DescontosPagTextBox.TabIndex = 11
        '
        'GeraContaPagCheckBox
        '
        Me.GeraContaPagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TAB_VENDA_PAGAMENTOSBindingSource, "GeraContaPag", True))
        Me.GeraContaPagCheckBox.Location = New System.Drawing.Point(138, 184)
        Me.GeraContaPagCheckBox.Name = "GeraContaPagCheckBox"
        Me.GeraContaPagCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.GeraContaPagCheckBox.TabIndex = 13
        Me.GeraContaPagCheckBox.Text = "CheckBox1"
        Me.GeraContaPagCheckBox.UseVisualStyleBackColor = True
        '
        'PedidoVendaPagTextBox
        '
        Me.PedidoVendaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "PedidoVendaPag", True))
        Me.PedidoVendaPagTextBox.Location = New System.Drawing.Point(138, 214)
        Me.PedidoVendaPagTextBox.Name = "PedidoVendaPagTextBox"
        Me.PedidoVendaPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.PedidoVendaPagTextBox.TabIndex = 15
        '
        'StatusVendaPagTextBox
        '
        Me.StatusVendaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "StatusVendaPag", True))
        Me.StatusVendaPagTextBox.Location = New System.Drawing.Point(138, 240)
        Me.StatusVendaPagTextBox.Name = "StatusVendaPagTextBox"
        Me.StatusVendaPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.StatusVendaPagTextBox.TabIndex = 17
        '
        'MaquinaPagTextBox
        '
        Me.MaquinaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "MaquinaPag", True))
        Me.MaquinaPagTextBox.Location = New System.Drawing.Point(138, 266)
        Me.MaquinaPagTextBox.Name = "MaquinaPagTextBox"
        Me.MaquinaPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.MaquinaPagTextBox.TabIndex = 19
        '
        'DataPagMaskedTextBox
        '
        Me.DataPagMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "DataPag", True))
        Me.DataPagMaskedTextBox.Location = New System.Drawing.Point(138, 292)
        Me.DataPagMaskedTextBox.Name = "DataPagMaskedTextBox"
        Me.DataPagMaskedTextBox.Size = New System.Drawing.Size(104, 20)
        Me.DataPagMaskedTextBox.TabIndex = 21
        '
        'HistoricoTextBox
        '
        Me.HistoricoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "Historico", True))
        Me.HistoricoTextBox.Location = New System.Drawing.Point(138, 318)
        Me.HistoricoTextBox.Name = "HistoricoTextBox"
        Me.HistoricoTextBox.Size = New System.Drawing.Size(104, 20)
        Me.HistoricoTextBox.TabIndex = 23
        '
        'SituacaoPagTextBox
        '
        Me.SituacaoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "SituacaoPag", True))
        Me.SituacaoPagTextBox.Location = New System.Drawing.Point(138, 344)
        Me.SituacaoPagTextBox.Name = "SituacaoPagTextBox"
        Me.SituacaoPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.SituacaoPagTextBox.TabIndex = 25
        '
        'TipoOperacaoPagTextBox
        '
        Me.TipoOperacaoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "TipoOperacaoPag", True))
        Me.TipoOperacaoPagTextBox.Location = New System.Drawing.Point(138, 370)
        Me.TipoOperacaoPagTextBox.Name = "TipoOperacaoPagTextBox"
        Me.TipoOperacaoPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.TipoOperacaoPagTextBox.TabIndex = 27
        '
        'CodigoPagTextBox
        '
        Me.CodigoPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PAGAMENTOSBindingSource, "CodigoPag", True))
        Me.CodigoPagTextBox.Location = New System.Drawing.Point(138, 396)
        Me.CodigoPagTextBox.Name = "CodigoPagTextBox"
        Me.CodigoPagTextBox.Size = New System.Drawing.Size(104, 20)
        Me.CodigoPagTextBox.TabIndex = 29
        '
        'TAB_CAIXA1TableAdapter
        '
        Me.TAB_CAIXA1TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_VENDA_PAGAMENTOSTableAdapter
        '
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.ClearBeforeFill = True
        '
        'TextBoxnAbertura
        '
        Me.TextBoxnAbertura.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxnAbertura.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBoxnAbertura.Location = New System.Drawing.Point(647, 131)
        Me.TextBoxnAbertura.Name = "TextBoxnAbertura"
        Me.TextBoxnAbertura.Size = New System.Drawing.Size(120, 81)
        Me.TextBoxnAbertura.TabIndex = 24
        Me.TextBoxnAbertura.Text = "1"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(647, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(122, 21)
        Me.DateTimePicker1.TabIndex = 25
        '
        'Suprimento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(781, 543)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBoxnAbertura)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TAB_CAIXA1DataGridView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Suprimento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Suprimento"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CAIXA1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_CAIXA1BindingSource As BindingSource
    Friend WithEvents TAB_CAIXA1TableAdapter As _OBSATODataSetTableAdapters.TAB_CAIXA1TableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents TotalDeEntradasCaixa1TextBox As TextBox
    Friend WithEvents ControleCaixa1TextBox As TextBox
    Friend WithEvents DataAberCaixa1MaskedTextBox As MaskedTextBox
    Friend WithEvents StatusCaixa1TextBox As TextBox
    Friend WithEvents OperadorAberCaixa1TextBox As TextBox
    Friend WithEvents SuprimentoCaixa1TextBox As TextBox
    Friend WithEvents SangriaCaixa1TextBox As TextBox
    Friend WithEvents ComputadorCaixa1TextBox As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TAB_CAIXA1DataGridView As DataGridView
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TAB_VENDA_PAGAMENTOSBindingSource As BindingSource
    Friend WithEvents TAB_VENDA_PAGAMENTOSTableAdapter As _OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter
    Friend WithEvents ControlePagTextBox As TextBox
    Friend WithEvents DescricaoPagTextBox As TextBox
    Friend WithEvents ValorEntraPagTextBox As TextBox
    Friend WithEvents ValorSaiPagTextBox As TextBox
    Friend WithEvents ValorSaldoPagTextBox As TextBox
    Friend WithEvents DescontosPagTextBox As TextBox
    Friend WithEvents GeraContaPagCheckBox As CheckBox
    Friend WithEvents PedidoVendaPagTextBox As TextBox
    Friend WithEvents StatusVendaPagTextBox As TextBox
    Friend WithEvents MaquinaPagTextBox As TextBox
    Friend WithEvents DataPagMaskedTextBox As MaskedTextBox
    Friend WithEvents HistoricoTextBox As TextBox
    Friend WithEvents SituacaoPagTextBox As TextBox
    Friend WithEvents TipoOperacaoPagTextBox As TextBox
    Friend WithEvents CodigoPagTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents NrAberturaCaixa1 As DataGridViewTextBoxColumn
    Friend WithEvents TextBoxnAbertura As TextBox
    Friend WithEvents NrAberturaCaixa1TextBox As TextBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
End Class
