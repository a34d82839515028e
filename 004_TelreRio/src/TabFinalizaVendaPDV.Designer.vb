<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabFinalizaVendaPDV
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
        Me.TAB_VENDA_PAGAMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_VENDA_PAGAMENTOSTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter()
        Me.TAB_FORMA_PAG_RECBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_FORMA_PAG_RECTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_FORMA_PAG_RECTableAdapter()
        Me.TAB_VENDA_PAGAMENTOSDataGridView = New System.Windows.Forms.DataGridView()
        Me.ControlePagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescricaoPagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorEntraPagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorSaiPagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelFormaPag = New System.Windows.Forms.Label()
        Me.ComboBoxFormaPag = New System.Windows.Forms.ComboBox()
        Me.LabelValorPago = New System.Windows.Forms.Label()
        Me.TextBoxValorPago = New System.Windows.Forms.TextBox()
        Me.ButtonLancar = New System.Windows.Forms.Button()
        Me.ButtonSair = New System.Windows.Forms.Button()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.LabelTotalNumero = New System.Windows.Forms.Label()
        Me.LabelRestante = New System.Windows.Forms.Label()
        Me.LabelRestanteNumero = New System.Windows.Forms.Label()
        Me.LabelTroco = New System.Windows.Forms.Label()
        Me.LabelTrocoNumero = New System.Windows.Forms.Label()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_FORMA_PAG_RECBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TAB_FORMA_PAG_RECBindingSource
        '
        Me.TAB_FORMA_PAG_RECBindingSource.DataMember = "TAB_FORMA_PAG_REC"
        Me.TAB_FORMA_PAG_RECBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_FORMA_PAG_RECTableAdapter
        '
        Me.TAB_FORMA_PAG_RECTableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDA_PAGAMENTOSDataGridView
        '
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToAddRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AllowUserToDeleteRows = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PAGAMENTOSDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TAB_VENDA_PAGAMENTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ControlePagColumn, Me.DescricaoPagColumn, Me.ValorEntraPagColumn, Me.ValorSaiPagColumn})
        Me.TAB_VENDA_PAGAMENTOSDataGridView.DataSource = Me.TAB_VENDA_PAGAMENTOSBindingSource
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Location = New System.Drawing.Point(12, 150)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Name = "TAB_VENDA_PAGAMENTOSDataGridView"
        Me.TAB_VENDA_PAGAMENTOSDataGridView.ReadOnly = True
        Me.TAB_VENDA_PAGAMENTOSDataGridView.Size = New System.Drawing.Size(460, 150)
        Me.TAB_VENDA_PAGAMENTOSDataGridView.TabIndex = 5
        '
        'ControlePagColumn
        '
        Me.ControlePagColumn.DataPropertyName = "ControlePag"
        Me.ControlePagColumn.HeaderText = "Controle"
        Me.ControlePagColumn.Name = "ControlePagColumn"
        Me.ControlePagColumn.ReadOnly = True
        Me.ControlePagColumn.Width = 60
        '
        'DescricaoPagColumn
        '
        Me.DescricaoPagColumn.DataPropertyName = "DescricaoPag"
        Me.DescricaoPagColumn.HeaderText = "Forma"
        Me.DescricaoPagColumn.Name = "DescricaoPagColumn"
        Me.DescricaoPagColumn.ReadOnly = True
        Me.DescricaoPagColumn.Width = 160
        '
        'ValorEntraPagColumn
        '
        Me.ValorEntraPagColumn.DataPropertyName = "ValorEntraPag"
        Me.ValorEntraPagColumn.HeaderText = "Valor"
        Me.ValorEntraPagColumn.Name = "ValorEntraPagColumn"
        Me.ValorEntraPagColumn.ReadOnly = True
        '
        'ValorSaiPagColumn
        '
        Me.ValorSaiPagColumn.DataPropertyName = "ValorSaiPag"
        Me.ValorSaiPagColumn.HeaderText = "Troco"
        Me.ValorSaiPagColumn.Name = "ValorSaiPagColumn"
        Me.ValorSaiPagColumn.ReadOnly = True
        '
        'LabelFormaPag
        '
        Me.LabelFormaPag.AutoSize = True
        Me.LabelFormaPag.Location = New System.Drawing.Point(12, 90)
        Me.LabelFormaPag.Name = "LabelFormaPag"
        Me.LabelFormaPag.Size = New System.Drawing.Size(110, 15)
        Me.LabelFormaPag.TabIndex = 0
        Me.LabelFormaPag.Text = "&Forma de Pagamento"
        '
        'ComboBoxFormaPag
        '
        Me.ComboBoxFormaPag.DataSource = Me.TAB_FORMA_PAG_RECBindingSource
        Me.ComboBoxFormaPag.DisplayMember = "DescricaoFormaPag"
        Me.ComboBoxFormaPag.FormattingEnabled = True
        Me.ComboBoxFormaPag.Location = New System.Drawing.Point(12, 110)
        Me.ComboBoxFormaPag.Name = "ComboBoxFormaPag"
        Me.ComboBoxFormaPag.Size = New System.Drawing.Size(200, 23)
        Me.ComboBoxFormaPag.TabIndex = 1
        '
        'LabelValorPago
        '
        Me.LabelValorPago.AutoSize = True
        Me.LabelValorPago.Location = New System.Drawing.Point(225, 90)
        Me.LabelValorPago.Name = "LabelValorPago"
        Me.LabelValorPago.Size = New System.Drawing.Size(65, 15)
        Me.LabelValorPago.TabIndex = 2
        Me.LabelValorPago.Text = "&Valor Pago"
        '
        'TextBoxValorPago
        '
        Me.TextBoxValorPago.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxValorPago.Location = New System.Drawing.Point(225, 108)
        Me.TextBoxValorPago.Name = "TextBoxValorPago"
        Me.TextBoxValorPago.Size = New System.Drawing.Size(120, 25)
        Me.TextBoxValorPago.TabIndex = 3
        Me.TextBoxValorPago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonLancar
        '
        Me.ButtonLancar.Location = New System.Drawing.Point(355, 108)
        Me.ButtonLancar.Name = "ButtonLancar"
        Me.ButtonLancar.Size = New System.Drawing.Size(117, 27)
        Me.ButtonLancar.TabIndex = 4
        Me.ButtonLancar.Text = "&Lançar"
        Me.ButtonLancar.UseVisualStyleBackColor = True
        '
        'ButtonSair
        '
        Me.ButtonSair.Location = New System.Drawing.Point(355, 310)
        Me.ButtonSair.Name = "ButtonSair"
        Me.ButtonSair.Size = New System.Drawing.Size(117, 27)
        Me.ButtonSair.TabIndex = 6
        Me.ButtonSair.Text = "&Sair"
        Me.ButtonSair.UseVisualStyleBackColor = True
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Location = New System.Drawing.Point(12, 15)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(40, 15)
        Me.LabelTotal.Text = "TOTAL"
        '
        'LabelTotalNumero
        '
        Me.LabelTotalNumero.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelTotalNumero.Location = New System.Drawing.Point(12, 35)
        Me.LabelTotalNumero.Name = "LabelTotalNumero"
        Me.LabelTotalNumero.Size = New System.Drawing.Size(150, 30)
        Me.LabelTotalNumero.Text = "0,00"
        '
        'LabelRestante
        '
        Me.LabelRestante.AutoSize = True
        Me.LabelRestante.Location = New System.Drawing.Point(170, 15)
        Me.LabelRestante.Name = "LabelRestante"
        Me.LabelRestante.Size = New System.Drawing.Size(60, 15)
        Me.LabelRestante.Text = "RESTANTE"
        '
        'LabelRestanteNumero
        '
        Me.LabelRestanteNumero.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelRestanteNumero.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelRestanteNumero.Location = New System.Drawing.Point(170, 35)
        Me.LabelRestanteNumero.Name = "LabelRestanteNumero"
        Me.LabelRestanteNumero.Size = New System.Drawing.Size(150, 30)
        Me.LabelRestanteNumero.Text = "0,00"
        '
        'LabelTroco
        '
        Me.LabelTroco.AutoSize = True
        Me.LabelTroco.Location = New System.Drawing.Point(330, 15)
        Me.LabelTroco.Name = "LabelTroco"
        Me.LabelTroco.Size = New System.Drawing.Size(45, 15)
        Me.LabelTroco.Text = "TROCO"
        '
        'LabelTrocoNumero
        '
        Me.LabelTrocoNumero.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelTrocoNumero.Location = New System.Drawing.Point(330, 35)
        Me.LabelTrocoNumero.Name = "LabelTrocoNumero"
        Me.LabelTrocoNumero.Size = New System.Drawing.Size(140, 30)
        Me.LabelTrocoNumero.Text = "0,00"
        '
        'TabFinalizaVendaPDV
        '
        Me.AcceptButton = Me.ButtonLancar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonSair
        Me.ClientSize = New System.Drawing.Size(484, 349)
        Me.Controls.Add(Me.LabelTrocoNumero)
        Me.Controls.Add(Me.LabelTroco)
        Me.Controls.Add(Me.LabelRestanteNumero)
        Me.Controls.Add(Me.LabelRestante)
        Me.Controls.Add(Me.LabelTotalNumero)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.ButtonSair)
        Me.Controls.Add(Me.ButtonLancar)
        Me.Controls.Add(Me.TextBoxValorPago)
        Me.Controls.Add(Me.LabelValorPago)
        Me.Controls.Add(Me.ComboBoxFormaPag)
        Me.Controls.Add(Me.LabelFormaPag)
        Me.Controls.Add(Me.TAB_VENDA_PAGAMENTOSDataGridView)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TabFinalizaVendaPDV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pagamento da Venda"
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PAGAMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_FORMA_PAG_RECBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PAGAMENTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents _OBSATODataSet As TelreRio._OBSATODataSet
    Friend WithEvents TAB_VENDA_PAGAMENTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_VENDA_PAGAMENTOSTableAdapter As TelreRio._OBSATODataSetTableAdapters.TAB_VENDA_PAGAMENTOSTableAdapter
    Friend WithEvents TAB_FORMA_PAG_RECBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_FORMA_PAG_RECTableAdapter As TelreRio._OBSATODataSetTableAdapters.TAB_FORMA_PAG_RECTableAdapter
    Friend WithEvents TAB_VENDA_PAGAMENTOSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ControlePagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescricaoPagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorEntraPagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorSaiPagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelFormaPag As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFormaPag As System.Windows.Forms.ComboBox
    Friend WithEvents LabelValorPago As System.Windows.Forms.Label
    Friend WithEvents TextBoxValorPago As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLancar As System.Windows.Forms.Button
    Friend WithEvents ButtonSair As System.Windows.Forms.Button
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents LabelTotalNumero As System.Windows.Forms.Label
    Friend WithEvents LabelRestante As System.Windows.Forms.Label
    Friend WithEvents LabelRestanteNumero As System.Windows.Forms.Label
    Friend WithEvents LabelTroco As System.Windows.Forms.Label
    Friend WithEvents LabelTrocoNumero As System.Windows.Forms.Label
End Class
