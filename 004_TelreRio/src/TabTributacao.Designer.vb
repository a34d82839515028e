<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TabTributacao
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
        Dim OrigemTrbEstoqueLabel As System.Windows.Forms.Label
        Dim CFOPSaidaPdEstoqueLabel As System.Windows.Forms.Label
        Dim SituacaoTrbNomeEstoqueLabel As System.Windows.Forms.Label
        Dim NCMSHEstoqueLabel As System.Windows.Forms.Label
        Dim SituacaoTrbPIsEstoqueLabel As System.Windows.Forms.Label
        Dim SituacaoTrbConfinsEstoqueLabel As System.Windows.Forms.Label
        Dim SituacaoTrbIPiEstoqueLabel As System.Windows.Forms.Label
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_ESTOQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_ESTOQUETableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_ESTOQUETableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.OrigemTrbEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPSaidaPdEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.NCMSHEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SituacaoTrbEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbPIsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbConfinsEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbIPiEstoqueTextBox = New System.Windows.Forms.TextBox()
        OrigemTrbEstoqueLabel = New System.Windows.Forms.Label()
        CFOPSaidaPdEstoqueLabel = New System.Windows.Forms.Label()
        SituacaoTrbNomeEstoqueLabel = New System.Windows.Forms.Label()
        NCMSHEstoqueLabel = New System.Windows.Forms.Label()
        SituacaoTrbPIsEstoqueLabel = New System.Windows.Forms.Label()
        SituacaoTrbConfinsEstoqueLabel = New System.Windows.Forms.Label()
        SituacaoTrbIPiEstoqueLabel = New System.Windows.Forms.Label()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OrigemTrbEstoqueLabel
        '
        OrigemTrbEstoqueLabel.AutoSize = True
        OrigemTrbEstoqueLabel.Location = New System.Drawing.Point(18, 51)
        OrigemTrbEstoqueLabel.Name = "OrigemTrbEstoqueLabel"
        OrigemTrbEstoqueLabel.Size = New System.Drawing.Size(52, 15)
        OrigemTrbEstoqueLabel.TabIndex = 1
        OrigemTrbEstoqueLabel.Text = "Origem "
        '
        'CFOPSaidaPdEstoqueLabel
        '
        CFOPSaidaPdEstoqueLabel.AutoSize = True
        CFOPSaidaPdEstoqueLabel.Location = New System.Drawing.Point(28, 109)
        CFOPSaidaPdEstoqueLabel.Name = "CFOPSaidaPdEstoqueLabel"
        CFOPSaidaPdEstoqueLabel.Size = New System.Drawing.Size(36, 15)
        CFOPSaidaPdEstoqueLabel.TabIndex = 2
        CFOPSaidaPdEstoqueLabel.Text = "CFOP"
        '
        'SituacaoTrbNomeEstoqueLabel
        '
        SituacaoTrbNomeEstoqueLabel.AutoSize = True
        SituacaoTrbNomeEstoqueLabel.Location = New System.Drawing.Point(36, 176)
        SituacaoTrbNomeEstoqueLabel.Name = "SituacaoTrbNomeEstoqueLabel"
        SituacaoTrbNomeEstoqueLabel.Size = New System.Drawing.Size(28, 15)
        SituacaoTrbNomeEstoqueLabel.TabIndex = 4
        SituacaoTrbNomeEstoqueLabel.Text = "CST"
        '
        'NCMSHEstoqueLabel
        '
        NCMSHEstoqueLabel.AutoSize = True
        NCMSHEstoqueLabel.Location = New System.Drawing.Point(36, 239)
        NCMSHEstoqueLabel.Name = "NCMSHEstoqueLabel"
        NCMSHEstoqueLabel.Size = New System.Drawing.Size(34, 15)
        NCMSHEstoqueLabel.TabIndex = 6
        NCMSHEstoqueLabel.Text = "NCM"
        '
        'SituacaoTrbPIsEstoqueLabel
        '
        SituacaoTrbPIsEstoqueLabel.AutoSize = True
        SituacaoTrbPIsEstoqueLabel.Location = New System.Drawing.Point(264, 104)
        SituacaoTrbPIsEstoqueLabel.Name = "SituacaoTrbPIsEstoqueLabel"
        SituacaoTrbPIsEstoqueLabel.Size = New System.Drawing.Size(144, 15)
        SituacaoTrbPIsEstoqueLabel.TabIndex = 9
        SituacaoTrbPIsEstoqueLabel.Text = "Situacao Trb PIs Estoque:"
        '
        'SituacaoTrbConfinsEstoqueLabel
        '
        SituacaoTrbConfinsEstoqueLabel.AutoSize = True
        SituacaoTrbConfinsEstoqueLabel.Location = New System.Drawing.Point(239, 152)
        SituacaoTrbConfinsEstoqueLabel.Name = "SituacaoTrbConfinsEstoqueLabel"
        SituacaoTrbConfinsEstoqueLabel.Size = New System.Drawing.Size(169, 15)
        SituacaoTrbConfinsEstoqueLabel.TabIndex = 11
        SituacaoTrbConfinsEstoqueLabel.Text = "Situacao Trb Confins Estoque:"
        '
        'SituacaoTrbIPiEstoqueLabel
        '
        SituacaoTrbIPiEstoqueLabel.AutoSize = True
        SituacaoTrbIPiEstoqueLabel.Location = New System.Drawing.Point(266, 51)
        SituacaoTrbIPiEstoqueLabel.Name = "SituacaoTrbIPiEstoqueLabel"
        SituacaoTrbIPiEstoqueLabel.Size = New System.Drawing.Size(142, 15)
        SituacaoTrbIPiEstoqueLabel.TabIndex = 13
        SituacaoTrbIPiEstoqueLabel.Text = "Situacao Trb IPi Estoque:"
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
        'OrigemTrbEstoqueTextBox
        '
        Me.OrigemTrbEstoqueTextBox.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.OrigemTrbEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrigemTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "OrigemTrbEstoque", True))
        Me.OrigemTrbEstoqueTextBox.ForeColor = System.Drawing.Color.White
        Me.OrigemTrbEstoqueTextBox.Location = New System.Drawing.Point(76, 49)
        Me.OrigemTrbEstoqueTextBox.Name = "OrigemTrbEstoqueTextBox"
        Me.OrigemTrbEstoqueTextBox.Size = New System.Drawing.Size(116, 23)
        Me.OrigemTrbEstoqueTextBox.TabIndex = 2
        '
        'CFOPSaidaPdEstoqueTextBox
        '
        Me.CFOPSaidaPdEstoqueTextBox.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.CFOPSaidaPdEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CFOPSaidaPdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPSaidaPdEstoque", True))
        Me.CFOPSaidaPdEstoqueTextBox.ForeColor = System.Drawing.Color.White
        Me.CFOPSaidaPdEstoqueTextBox.Location = New System.Drawing.Point(76, 107)
        Me.CFOPSaidaPdEstoqueTextBox.Name = "CFOPSaidaPdEstoqueTextBox"
        Me.CFOPSaidaPdEstoqueTextBox.Size = New System.Drawing.Size(116, 23)
        Me.CFOPSaidaPdEstoqueTextBox.TabIndex = 3
        '
        'NCMSHEstoqueTextBox
        '
        Me.NCMSHEstoqueTextBox.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.NCMSHEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NCMSHEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "NCMSHEstoque", True))
        Me.NCMSHEstoqueTextBox.ForeColor = System.Drawing.Color.White
        Me.NCMSHEstoqueTextBox.Location = New System.Drawing.Point(76, 231)
        Me.NCMSHEstoqueTextBox.Name = "NCMSHEstoqueTextBox"
        Me.NCMSHEstoqueTextBox.Size = New System.Drawing.Size(116, 23)
        Me.NCMSHEstoqueTextBox.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(242, 289)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(273, 72)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "&Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SituacaoTrbEstoqueTextBox
        '
        Me.SituacaoTrbEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SituacaoTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbEstoque", True))
        Me.SituacaoTrbEstoqueTextBox.Location = New System.Drawing.Point(76, 173)
        Me.SituacaoTrbEstoqueTextBox.Name = "SituacaoTrbEstoqueTextBox"
        Me.SituacaoTrbEstoqueTextBox.Size = New System.Drawing.Size(116, 23)
        Me.SituacaoTrbEstoqueTextBox.TabIndex = 9
        '
        'SituacaoTrbPIsEstoqueTextBox
        '
        Me.SituacaoTrbPIsEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SituacaoTrbPIsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbPIsEstoque", True))
        Me.SituacaoTrbPIsEstoqueTextBox.Location = New System.Drawing.Point(415, 101)
        Me.SituacaoTrbPIsEstoqueTextBox.Name = "SituacaoTrbPIsEstoqueTextBox"
        Me.SituacaoTrbPIsEstoqueTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SituacaoTrbPIsEstoqueTextBox.TabIndex = 10
        '
        'SituacaoTrbConfinsEstoqueTextBox
        '
        Me.SituacaoTrbConfinsEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SituacaoTrbConfinsEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbConfinsEstoque", True))
        Me.SituacaoTrbConfinsEstoqueTextBox.Location = New System.Drawing.Point(415, 149)
        Me.SituacaoTrbConfinsEstoqueTextBox.Name = "SituacaoTrbConfinsEstoqueTextBox"
        Me.SituacaoTrbConfinsEstoqueTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SituacaoTrbConfinsEstoqueTextBox.TabIndex = 12
        '
        'SituacaoTrbIPiEstoqueTextBox
        '
        Me.SituacaoTrbIPiEstoqueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SituacaoTrbIPiEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbIPiEstoque", True))
        Me.SituacaoTrbIPiEstoqueTextBox.Location = New System.Drawing.Point(415, 48)
        Me.SituacaoTrbIPiEstoqueTextBox.Name = "SituacaoTrbIPiEstoqueTextBox"
        Me.SituacaoTrbIPiEstoqueTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SituacaoTrbIPiEstoqueTextBox.TabIndex = 14
        '
        'TabTributacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(581, 381)
        Me.Controls.Add(SituacaoTrbIPiEstoqueLabel)
        Me.Controls.Add(Me.SituacaoTrbIPiEstoqueTextBox)
        Me.Controls.Add(SituacaoTrbConfinsEstoqueLabel)
        Me.Controls.Add(Me.SituacaoTrbConfinsEstoqueTextBox)
        Me.Controls.Add(SituacaoTrbPIsEstoqueLabel)
        Me.Controls.Add(Me.SituacaoTrbPIsEstoqueTextBox)
        Me.Controls.Add(Me.SituacaoTrbEstoqueTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(NCMSHEstoqueLabel)
        Me.Controls.Add(Me.NCMSHEstoqueTextBox)
        Me.Controls.Add(SituacaoTrbNomeEstoqueLabel)
        Me.Controls.Add(CFOPSaidaPdEstoqueLabel)
        Me.Controls.Add(Me.CFOPSaidaPdEstoqueTextBox)
        Me.Controls.Add(OrigemTrbEstoqueLabel)
        Me.Controls.Add(Me.OrigemTrbEstoqueTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "TabTributacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TabTributacao"
        Me.TopMost = True
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents _OBSATODataSet As TelreRio._OBSATODataSet
    Friend WithEvents TAB_ESTOQUEBindingSource As BindingSource
    Friend WithEvents TAB_ESTOQUETableAdapter As _OBSATODataSetTableAdapters.TAB_ESTOQUETableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents OrigemTrbEstoqueTextBox As TextBox
    Friend WithEvents CFOPSaidaPdEstoqueTextBox As TextBox
    Friend WithEvents NCMSHEstoqueTextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents SituacaoTrbEstoqueTextBox As TextBox
    Friend WithEvents SituacaoTrbPIsEstoqueTextBox As TextBox
    Friend WithEvents SituacaoTrbConfinsEstoqueTextBox As TextBox
    Friend WithEvents SituacaoTrbIPiEstoqueTextBox As TextBox
End Class
