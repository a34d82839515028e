<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabPagar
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
        Me.TAB_PAGARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_PAGARTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_PAGARTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_PAGARDataGridView = New System.Windows.Forms.DataGridView()
        Me.FornEmpresaPagarColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroDocPagarColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataEmissaoPagarColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VencimentoPagarColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorPagarColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusPagarColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataPagamentoPagarColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonPesquisar = New System.Windows.Forms.Button()
        Me.ButtonNovo = New System.Windows.Forms.Button()
        Me.ButtonSalvar = New System.Windows.Forms.Button()
        Me.ButtonSair = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_PAGARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_PAGARDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_PAGARBindingSource
        '
        Me.TAB_PAGARBindingSource.DataMember = "TAB_PAGAR"
        Me.TAB_PAGARBindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_PAGARTableAdapter
        '
        Me.TAB_PAGARTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TAB_PAGARTableAdapter = Me.TAB_PAGARTableAdapter
        Me.TableAdapterManager.TAB_PRODUTOS_SUBSTTableAdapter = Nothing
        Me.TableAdapterManager.TAB_RECEBERTableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_PAGARDataGridView
        '
        Me.TAB_PAGARDataGridView.AllowUserToAddRows = False
        Me.TAB_PAGARDataGridView.AutoGenerateColumns = False
        Me.TAB_PAGARDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TAB_PAGARDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_PAGARDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FornEmpresaPagarColumn, Me.NumeroDocPagarColumn, Me.DataEmissaoPagarColumn, Me.VencimentoPagarColumn, Me.ValorPagarColumn, Me.StatusPagarColumn, Me.DataPagamentoPagarColumn})
        Me.TAB_PAGARDataGridView.DataSource = Me.TAB_PAGARBindingSource
        Me.TAB_PAGARDataGridView.Location = New System.Drawing.Point(12, 52)
        Me.TAB_PAGARDataGridView.Name = "TAB_PAGARDataGridView"
        Me.TAB_PAGARDataGridView.Size = New System.Drawing.Size(860, 380)
        Me.TAB_PAGARDataGridView.TabIndex = 2
        '
        'FornEmpresaPagarColumn
        '
        Me.FornEmpresaPagarColumn.DataPropertyName = "FornEmpresaPagar"
        Me.FornEmpresaPagarColumn.HeaderText = "Fornecedor"
        Me.FornEmpresaPagarColumn.Name = "FornEmpresaPagarColumn"
        Me.FornEmpresaPagarColumn.Width = 220
        '
        'NumeroDocPagarColumn
        '
        Me.NumeroDocPagarColumn.DataPropertyName = "NumeroDocPagar"
        Me.NumeroDocPagarColumn.HeaderText = "Documento"
        Me.NumeroDocPagarColumn.Name = "NumeroDocPagarColumn"
        '
        'DataEmissaoPagarColumn
        '
        Me.DataEmissaoPagarColumn.DataPropertyName = "DataEmissaoPagar"
        Me.DataEmissaoPagarColumn.HeaderText = "Emissão"
        Me.DataEmissaoPagarColumn.Name = "DataEmissaoPagarColumn"
        '
        'VencimentoPagarColumn
        '
        Me.VencimentoPagarColumn.DataPropertyName = "VencimentoPagar"
        Me.VencimentoPagarColumn.HeaderText = "Vencimento"
        Me.VencimentoPagarColumn.Name = "VencimentoPagarColumn"
        '
        'ValorPagarColumn
        '
        Me.ValorPagarColumn.DataPropertyName = "ValorPagar"
        Me.ValorPagarColumn.HeaderText = "Valor"
        Me.ValorPagarColumn.Name = "ValorPagarColumn"
        '
        'StatusPagarColumn
        '
        Me.StatusPagarColumn.DataPropertyName = "StatusPagar"
        Me.StatusPagarColumn.HeaderText = "Status"
        Me.StatusPagarColumn.Name = "StatusPagarColumn"
        '
        'DataPagamentoPagarColumn
        '
        Me.DataPagamentoPagarColumn.DataPropertyName = "DataPagamentoPagar"
        Me.DataPagamentoPagarColumn.HeaderText = "Pagamento"
        Me.DataPagamentoPagarColumn.Name = "DataPagamentoPagarColumn"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(96, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(300, 20)
        Me.TextBox1.TabIndex = 0
        '
        'ButtonPesquisar
        '
        Me.ButtonPesquisar.Location = New System.Drawing.Point(402, 12)
        Me.ButtonPesquisar.Name = "ButtonPesquisar"
        Me.ButtonPesquisar.Size = New System.Drawing.Size(100, 28)
        Me.ButtonPesquisar.TabIndex = 1
        Me.ButtonPesquisar.Text = "Pesquisar"
        Me.ButtonPesquisar.UseVisualStyleBackColor = True
        '
        'ButtonNovo
        '
        Me.ButtonNovo.Location = New System.Drawing.Point(560, 440)
        Me.ButtonNovo.Name = "ButtonNovo"
        Me.ButtonNovo.Size = New System.Drawing.Size(100, 34)
        Me.ButtonNovo.TabIndex = 3
        Me.ButtonNovo.Text = "Novo"
        Me.ButtonNovo.UseVisualStyleBackColor = True
        '
        'ButtonSalvar
        '
        Me.ButtonSalvar.Location = New System.Drawing.Point(666, 440)
        Me.ButtonSalvar.Name = "ButtonSalvar"
        Me.ButtonSalvar.Size = New System.Drawing.Size(100, 34)
        Me.ButtonSalvar.TabIndex = 4
        Me.ButtonSalvar.Text = "Salvar"
        Me.ButtonSalvar.UseVisualStyleBackColor = True
        '
        'ButtonSair
        '
        Me.ButtonSair.Location = New System.Drawing.Point(772, 440)
        Me.ButtonSair.Name = "ButtonSair"
        Me.ButtonSair.Size = New System.Drawing.Size(100, 34)
        Me.ButtonSair.TabIndex = 5
        Me.ButtonSair.Text = "Sair"
        Me.ButtonSair.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Fornecedor"
        '
        'TabPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 486)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonSair)
        Me.Controls.Add(Me.ButtonSalvar)
        Me.Controls.Add(Me.ButtonNovo)
        Me.Controls.Add(Me.ButtonPesquisar)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TAB_PAGARDataGridView)
        Me.Name = "TabPagar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contas a Pagar"
        Me.TopMost = True
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_PAGARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_PAGARDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_PAGARBindingSource As BindingSource
    Friend WithEvents TAB_PAGARTableAdapter As _OBSATODataSetTableAdapters.TAB_PAGARTableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents TAB_PAGARDataGridView As DataGridView
    Friend WithEvents FornEmpresaPagarColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumeroDocPagarColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataEmissaoPagarColumn As DataGridViewTextBoxColumn
    Friend WithEvents VencimentoPagarColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValorPagarColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatusPagarColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataPagamentoPagarColumn As DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ButtonPesquisar As Button
    Friend WithEvents ButtonNovo As Button
    Friend WithEvents ButtonSalvar As Button
    Friend WithEvents ButtonSair As Button
    Friend WithEvents Label1 As Label
End Class
