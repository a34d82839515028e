<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlteracaoEstoqueSimples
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_ESTOQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_ESTOQUETableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_ESTOQUETableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_ESTOQUEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdutoEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnidadeEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoQtdEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrCustoEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrVendaVarejo1Estoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocacaoEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrVendaAtac1Estoque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LabelErro = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_ESTOQUEBindingSource
        '
        Me.TAB_ESTOQUEBindingSource.DataMember = "TAB_ESTOQUE"
        Me.TAB_ESTOQUEBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_ESTOQUETableAdapter
        '
        Me.TAB_ESTOQUETableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA4TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Nothing
        Me.TableAdapterManager.TAB_EMPRESATableAdapter = Nothing
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Me.TAB_ESTOQUETableAdapter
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
        'TAB_ESTOQUEDataGridView
        '
        Me.TAB_ESTOQUEDataGridView.AllowUserToAddRows = False
        Me.TAB_ESTOQUEDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_ESTOQUEDataGridView.AutoGenerateColumns = False
        Me.TAB_ESTOQUEDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TAB_ESTOQUEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_ESTOQUEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.ProdutoEstoque, Me.UnidadeEstoque, Me.SaldoQtdEstoque, Me.PrCustoEstoque, Me.PrVendaVarejo1Estoque, Me.LocacaoEstoque, Me.PrVendaAtac1Estoque})
        Me.TAB_ESTOQUEDataGridView.DataSource = Me.TAB_ESTOQUEBindingSource
        Me.TAB_ESTOQUEDataGridView.Location = New System.Drawing.Point(1, 144)
        Me.TAB_ESTOQUEDataGridView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TAB_ESTOQUEDataGridView.Name = "TAB_ESTOQUEDataGridView"
        Me.TAB_ESTOQUEDataGridView.Size = New System.Drawing.Size(668, 269)
        Me.TAB_ESTOQUEDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleEstoque"
        Me.DataGridViewTextBoxColumn1.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Control"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CodigoBarrasEstoque"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'ProdutoEstoque
        '
        Me.ProdutoEstoque.DataPropertyName = "ProdutoEstoque"
        Me.ProdutoEstoque.FillWeight = 350.0!
        Me.ProdutoEstoque.HeaderText = "Produto"
        Me.ProdutoEstoque.Name = "ProdutoEstoque"
        Me.ProdutoEstoque.Width = 350
        '
        'UnidadeEstoque
        '
        Me.UnidadeEstoque.DataPropertyName = "UnidadeEstoque"
        Me.UnidadeEstoque.HeaderText = "Unidade"
        Me.UnidadeEstoque.Name = "UnidadeEstoque"
        '
        'SaldoQtdEstoque
        '
        Me.SaldoQtdEstoque.DataPropertyName = "SaldoQtdEstoque"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.SaldoQtdEstoque.DefaultCellStyle = DataGridViewCellStyle13
        Me.SaldoQtdEstoque.HeaderText = "Quantidade"
        Me.SaldoQtdEstoque.Name = "SaldoQtdEstoque"
        '
        'PrCustoEstoque
        '
        Me.PrCustoEstoque.DataPropertyName = "PrCustoEstoque"
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.PrCustoEstoque.DefaultCellStyle = DataGridViewCellStyle14
        Me.PrCustoEstoque.HeaderText = "Pr Custo"
        Me.PrCustoEstoque.Name = "PrCustoEstoque"
        '
        'PrVendaVarejo1Estoque
        '
        Me.PrVendaVarejo1Estoque.DataPropertyName = "PrVendaVarejo1Estoque"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.PrVendaVarejo1Estoque.DefaultCellStyle = DataGridViewCellStyle15
        Me.PrVendaVarejo1Estoque.HeaderText = "Pr Venda"
        Me.PrVendaVarejo1Estoque.Name = "PrVendaVarejo1Estoque"
        '
        'LocacaoEstoque
        '
        Me.LocacaoEstoque.DataPropertyName = "LocacaoEstoque"
        Me.LocacaoEstoque.HeaderText = "LocacaoEstoque"
        Me.LocacaoEstoque.Name = "LocacaoEstoque"
        '
        'PrVendaAtac1Estoque
        '
        Me.PrVendaAtac1Estoque.DataPropertyName = "PrVendaAtac1Estoque"
        Me.PrVendaAtac1Estoque.HeaderText = "Pr Venda Atac"
        Me.PrVendaAtac1Estoque.Name = "PrVendaAtac1Estoque"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 418)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(670, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(4, 108)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(434, 25)
        Me.TextBox1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.Location = New System.Drawing.Point(444, 106)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 35)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Pesquisar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "&Pesquisa"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(670, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "&ARQUIVO"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(583, 106)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 35)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "&Sair"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LabelErro
        '
        Me.LabelErro.AutoSize = True
        Me.LabelErro.ForeColor = System.Drawing.Color.Red
        Me.LabelErro.Location = New System.Drawing.Point(70, 86)
        Me.LabelErro.Name = "LabelErro"
        Me.LabelErro.Size = New System.Drawing.Size(12, 20)
        Me.LabelErro.TabIndex = 8
        Me.LabelErro.Text = "."
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(1, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(668, 54)
        Me.Panel1.TabIndex = 9
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(509, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(139, 24)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Gravar digitando?"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(114, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(381, 29)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Alteração Simples e Rápida do Estoque"
        '
        'AlteracaoEstoqueSimples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(670, 440)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelErro)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TAB_ESTOQUEDataGridView)
        Me.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "AlteracaoEstoqueSimples"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AlteracaoEstoqueSimples"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_ESTOQUEBindingSource As BindingSource
    Friend WithEvents TAB_ESTOQUETableAdapter As _OBSATODataSetTableAdapters.TAB_ESTOQUETableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents TAB_ESTOQUEDataGridView As DataGridView
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Button2 As Button
    Friend WithEvents LabelErro As Label
    Friend WithEvents ARQUIVOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ProdutoEstoque As DataGridViewTextBoxColumn
    Friend WithEvents UnidadeEstoque As DataGridViewTextBoxColumn
    Friend WithEvents SaldoQtdEstoque As DataGridViewTextBoxColumn
    Friend WithEvents PrCustoEstoque As DataGridViewTextBoxColumn
    Friend WithEvents PrVendaVarejo1Estoque As DataGridViewTextBoxColumn
    Friend WithEvents LocacaoEstoque As DataGridViewTextBoxColumn
    Friend WithEvents PrVendaAtac1Estoque As DataGridViewTextBoxColumn
End Class
