<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsultaProdutos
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
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_ESTOQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_ESTOQUETableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_ESTOQUETableAdapter()
        Me.LabelPesquisa = New System.Windows.Forms.Label()
        Me.TextBoxPesquisa = New System.Windows.Forms.TextBox()
        Me.TAB_ESTOQUEDataGridView = New System.Windows.Forms.DataGridView()
        Me.CodigoBarrasEstoqueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProdutoEstoqueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrVendaVarejo1EstoqueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoQtdEstoqueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'LabelPesquisa
        '
        Me.LabelPesquisa.AutoSize = True
        Me.LabelPesquisa.Location = New System.Drawing.Point(12, 12)
        Me.LabelPesquisa.Name = "LabelPesquisa"
        Me.LabelPesquisa.Text = "&Descrição ou Código"
        '
        'TextBoxPesquisa
        '
        Me.TextBoxPesquisa.Location = New System.Drawing.Point(12, 32)
        Me.TextBoxPesquisa.Name = "TextBoxPesquisa"
        Me.TextBoxPesquisa.Size = New System.Drawing.Size(560, 23)
        Me.TextBoxPesquisa.TabIndex = 0
        '
        'TAB_ESTOQUEDataGridView
        '
        Me.TAB_ESTOQUEDataGridView.AllowUserToAddRows = False
        Me.TAB_ESTOQUEDataGridView.AllowUserToDeleteRows = False
        Me.TAB_ESTOQUEDataGridView.AutoGenerateColumns = False
        Me.TAB_ESTOQUEDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TAB_ESTOQUEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_ESTOQUEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoBarrasEstoqueColumn, Me.ProdutoEstoqueColumn, Me.PrVendaVarejo1EstoqueColumn, Me.SaldoQtdEstoqueColumn})
        Me.TAB_ESTOQUEDataGridView.DataSource = Me.TAB_ESTOQUEBindingSource
        Me.TAB_ESTOQUEDataGridView.Location = New System.Drawing.Point(12, 65)
        Me.TAB_ESTOQUEDataGridView.MultiSelect = False
        Me.TAB_ESTOQUEDataGridView.Name = "TAB_ESTOQUEDataGridView"
        Me.TAB_ESTOQUEDataGridView.ReadOnly = True
        Me.TAB_ESTOQUEDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TAB_ESTOQUEDataGridView.Size = New System.Drawing.Size(560, 280)
        Me.TAB_ESTOQUEDataGridView.TabIndex = 1
        '
        'CodigoBarrasEstoqueColumn
        '
        Me.CodigoBarrasEstoqueColumn.DataPropertyName = "CodigoBarrasEstoque"
        Me.CodigoBarrasEstoqueColumn.HeaderText = "Código"
        Me.CodigoBarrasEstoqueColumn.Name = "CodigoBarrasEstoqueColumn"
        Me.CodigoBarrasEstoqueColumn.ReadOnly = True
        Me.CodigoBarrasEstoqueColumn.Width = 110
        '
        'ProdutoEstoqueColumn
        '
        Me.ProdutoEstoqueColumn.DataPropertyName = "ProdutoEstoque"
        Me.ProdutoEstoqueColumn.HeaderText = "Produto"
        Me.ProdutoEstoqueColumn.Name = "ProdutoEstoqueColumn"
        Me.ProdutoEstoqueColumn.ReadOnly = True
        Me.ProdutoEstoqueColumn.Width = 250
        '
        'PrVendaVarejo1EstoqueColumn
        '
        Me.PrVendaVarejo1EstoqueColumn.DataPropertyName = "PrVendaVarejo1Estoque"
        Me.PrVendaVarejo1EstoqueColumn.HeaderText = "Preço"
        Me.PrVendaVarejo1EstoqueColumn.Name = "PrVendaVarejo1EstoqueColumn"
        Me.PrVendaVarejo1EstoqueColumn.ReadOnly = True
        Me.PrVendaVarejo1EstoqueColumn.Width = 80
        '
        'SaldoQtdEstoqueColumn
        '
        Me.SaldoQtdEstoqueColumn.DataPropertyName = "SaldoQtdEstoque"
        Me.SaldoQtdEstoqueColumn.HeaderText = "Estoque"
        Me.SaldoQtdEstoqueColumn.Name = "SaldoQtdEstoqueColumn"
        Me.SaldoQtdEstoqueColumn.ReadOnly = True
        Me.SaldoQtdEstoqueColumn.Width = 70
        '
        'ConsultaProdutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 357)
        Me.Controls.Add(Me.TAB_ESTOQUEDataGridView)
        Me.Controls.Add(Me.TextBoxPesquisa)
        Me.Controls.Add(Me.LabelPesquisa)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConsultaProdutos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Produtos"
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents _OBSATODataSet As TelreRio._OBSATODataSet
    Friend WithEvents TAB_ESTOQUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_ESTOQUETableAdapter As TelreRio._OBSATODataSetTableAdapters.TAB_ESTOQUETableAdapter
    Friend WithEvents LabelPesquisa As System.Windows.Forms.Label
    Friend WithEvents TextBoxPesquisa As System.Windows.Forms.TextBox
    Friend WithEvents TAB_ESTOQUEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CodigoBarrasEstoqueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProdutoEstoqueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrVendaVarejo1EstoqueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoQtdEstoqueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
