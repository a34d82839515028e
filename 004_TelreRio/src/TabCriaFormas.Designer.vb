<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabCriaFormas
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
        Dim DescricaoFormaPagLabel As System.Windows.Forms.Label
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_FORMA_PAG_RECBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_FORMA_PAG_RECTableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_FORMA_PAG_RECTableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.TAB_FORMA_PAG_RECDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DescricaoFormaPagTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SAIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TAB_FORMA_PAG_RECBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TAB_FORMA_PAG_RECBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        DescricaoFormaPagLabel = New System.Windows.Forms.Label()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_FORMA_PAG_RECBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_FORMA_PAG_RECDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TAB_FORMA_PAG_RECBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB_FORMA_PAG_RECBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DescricaoFormaPagLabel
        '
        DescricaoFormaPagLabel.AutoSize = True
        DescricaoFormaPagLabel.Location = New System.Drawing.Point(9, 460)
        DescricaoFormaPagLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescricaoFormaPagLabel.Name = "DescricaoFormaPagLabel"
        DescricaoFormaPagLabel.Size = New System.Drawing.Size(221, 29)
        DescricaoFormaPagLabel.TabIndex = 3
        DescricaoFormaPagLabel.Text = "Descricao Forma Pag:"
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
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
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PAGAMENTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TelreRio._OBSATODataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TAB_FORMA_PAG_RECDataGridView
        '
        Me.TAB_FORMA_PAG_RECDataGridView.AllowUserToAddRows = False
        Me.TAB_FORMA_PAG_RECDataGridView.AllowUserToDeleteRows = False
        Me.TAB_FORMA_PAG_RECDataGridView.AutoGenerateColumns = False
        Me.TAB_FORMA_PAG_RECDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TAB_FORMA_PAG_RECDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_FORMA_PAG_RECDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TAB_FORMA_PAG_RECDataGridView.DataSource = Me.TAB_FORMA_PAG_RECBindingSource
        Me.TAB_FORMA_PAG_RECDataGridView.Location = New System.Drawing.Point(9, 211)
        Me.TAB_FORMA_PAG_RECDataGridView.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TAB_FORMA_PAG_RECDataGridView.Name = "TAB_FORMA_PAG_RECDataGridView"
        Me.TAB_FORMA_PAG_RECDataGridView.ReadOnly = True
        Me.TAB_FORMA_PAG_RECDataGridView.Size = New System.Drawing.Size(552, 230)
        Me.TAB_FORMA_PAG_RECDataGridView.TabIndex = 1
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "GerarConta"
        Me.DataGridViewCheckBoxColumn1.FillWeight = 10.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "GerarConta"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 10
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DescricaoFormaPag"
        Me.DataGridViewTextBoxColumn2.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 400
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DescontoFormaPag"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Desconto"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(13, 60)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(357, 53)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Salvar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(378, 60)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(304, 53)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Seleciona"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DescricaoFormaPagTextBox
        '
        Me.DescricaoFormaPagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_FORMA_PAG_RECBindingSource, "DescricaoFormaPag", True))
        Me.DescricaoFormaPagTextBox.Location = New System.Drawing.Point(240, 455)
        Me.DescricaoFormaPagTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DescricaoFormaPagTextBox.Name = "DescricaoFormaPagTextBox"
        Me.DescricaoFormaPagTextBox.Size = New System.Drawing.Size(148, 35)
        Me.DescricaoFormaPagTextBox.TabIndex = 4
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Green
        Me.ComboBox1.DataSource = Me.TAB_FORMA_PAG_RECBindingSource
        Me.ComboBox1.DisplayMember = "DescricaoFormaPag"
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(9, 128)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(534, 73)
        Me.ComboBox1.TabIndex = 10
        Me.ComboBox1.ValueMember = "DescricaoFormaPag"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 507)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(191, 33)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Fixar Pagamento"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(209, 505)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(334, 35)
        Me.TextBox1.TabIndex = 12
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(690, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SAIRToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "ARQUIVO"
        '
        'SAIRToolStripMenuItem
        '
        Me.SAIRToolStripMenuItem.Name = "SAIRToolStripMenuItem"
        Me.SAIRToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.SAIRToolStripMenuItem.Text = "SAIR"
        '
        'TAB_FORMA_PAG_RECBindingNavigator
        '
        Me.TAB_FORMA_PAG_RECBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TAB_FORMA_PAG_RECBindingNavigator.BindingSource = Me.TAB_FORMA_PAG_RECBindingSource
        Me.TAB_FORMA_PAG_RECBindingNavigator.CountItem = Nothing
        Me.TAB_FORMA_PAG_RECBindingNavigator.DeleteItem = Nothing
        Me.TAB_FORMA_PAG_RECBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.TAB_FORMA_PAG_RECBindingNavigatorSaveItem})
        Me.TAB_FORMA_PAG_RECBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.TAB_FORMA_PAG_RECBindingNavigator.MoveFirstItem = Nothing
        Me.TAB_FORMA_PAG_RECBindingNavigator.MoveLastItem = Nothing
        Me.TAB_FORMA_PAG_RECBindingNavigator.MoveNextItem = Nothing
        Me.TAB_FORMA_PAG_RECBindingNavigator.MovePreviousItem = Nothing
        Me.TAB_FORMA_PAG_RECBindingNavigator.Name = "TAB_FORMA_PAG_RECBindingNavigator"
        Me.TAB_FORMA_PAG_RECBindingNavigator.PositionItem = Nothing
        Me.TAB_FORMA_PAG_RECBindingNavigator.Size = New System.Drawing.Size(690, 25)
        Me.TAB_FORMA_PAG_RECBindingNavigator.TabIndex = 14
        Me.TAB_FORMA_PAG_RECBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(40, 22)
        Me.BindingNavigatorAddNewItem.Text = "Novo"
        '
        'TAB_FORMA_PAG_RECBindingNavigatorSaveItem
        '
        Me.TAB_FORMA_PAG_RECBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TAB_FORMA_PAG_RECBindingNavigatorSaveItem.Name = "TAB_FORMA_PAG_RECBindingNavigatorSaveItem"
        Me.TAB_FORMA_PAG_RECBindingNavigatorSaveItem.Size = New System.Drawing.Size(42, 22)
        Me.TAB_FORMA_PAG_RECBindingNavigatorSaveItem.Text = "Salvar"
        '
        'TabCriaFormas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 29.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(690, 542)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TAB_FORMA_PAG_RECDataGridView)
        Me.Controls.Add(DescricaoFormaPagLabel)
        Me.Controls.Add(Me.DescricaoFormaPagTextBox)
        Me.Controls.Add(Me.TAB_FORMA_PAG_RECBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.Name = "TabCriaFormas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TabCriaFormas"
        Me.TopMost = True
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_FORMA_PAG_RECBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_FORMA_PAG_RECDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TAB_FORMA_PAG_RECBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_FORMA_PAG_RECBindingNavigator.ResumeLayout(False)
        Me.TAB_FORMA_PAG_RECBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_FORMA_PAG_RECBindingSource As BindingSource
    Friend WithEvents TAB_FORMA_PAG_RECTableAdapter As _OBSATODataSetTableAdapters.TAB_FORMA_PAG_RECTableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents TAB_FORMA_PAG_RECDataGridView As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents DescricaoFormaPagTextBox As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SAIRToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents TAB_FORMA_PAG_RECBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents TAB_FORMA_PAG_RECBindingNavigatorSaveItem As ToolStripButton
End Class
