<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sangria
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
        Dim TotalDeEntradasCaixa1Label As System.Windows.Forms.Label
        Dim ControleCaixa1Label As System.Windows.Forms.Label
        Dim DataAberCaixa1Label As System.Windows.Forms.Label
        Dim StatusCaixa1Label As System.Windows.Forms.Label
        Dim OperadorAberCaixa1Label As System.Windows.Forms.Label
        Dim SuprimentoCaixa1Label As System.Windows.Forms.Label
        Dim SangriaCaixa1Label As System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TotalDeEntradasCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.TAB_CAIXA1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.ControleCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.DataAberCaixa1MaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.StatusCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.OperadorAberCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.SuprimentoCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.SangriaCaixa1TextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TAB_CAIXA1TableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_CAIXA1TableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        TotalDeEntradasCaixa1Label = New System.Windows.Forms.Label()
        ControleCaixa1Label = New System.Windows.Forms.Label()
        DataAberCaixa1Label = New System.Windows.Forms.Label()
        StatusCaixa1Label = New System.Windows.Forms.Label()
        OperadorAberCaixa1Label = New System.Windows.Forms.Label()
        SuprimentoCaixa1Label = New System.Windows.Forms.Label()
        SangriaCaixa1Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalDeEntradasCaixa1Label
        '
        TotalDeEntradasCaixa1Label.AutoSize = True
        TotalDeEntradasCaixa1Label.Location = New System.Drawing.Point(16, 25)
        TotalDeEntradasCaixa1Label.Name = "TotalDeEntradasCaixa1Label"
        TotalDeEntradasCaixa1Label.Size = New System.Drawing.Size(131, 13)
        TotalDeEntradasCaixa1Label.TabIndex = 0
        TotalDeEntradasCaixa1Label.Text = "Total De Entradas Caixa1:"
        '
        'ControleCaixa1Label
        '
        ControleCaixa1Label.AutoSize = True
        ControleCaixa1Label.Location = New System.Drawing.Point(16, 51)
        ControleCaixa1Label.Name = "ControleCaixa1Label"
        ControleCaixa1Label.Size = New System.Drawing.Size(84, 13)
        ControleCaixa1Label.TabIndex = 2
        ControleCaixa1Label.Text = "Controle Caixa1:"
        '
        'DataAberCaixa1Label
        '
        DataAberCaixa1Label.AutoSize = True
        DataAberCaixa1Label.Location = New System.Drawing.Point(16, 77)
        DataAberCaixa1Label.Name = "DataAberCaixa1Label"
        DataAberCaixa1Label.Size = New System.Drawing.Size(93, 13)
        DataAberCaixa1Label.TabIndex = 4
        DataAberCaixa1Label.Text = "Data Aber Caixa1:"
        '
        'StatusCaixa1Label
        '
        StatusCaixa1Label.AutoSize = True
        StatusCaixa1Label.Location = New System.Drawing.Point(16, 103)
        StatusCaixa1Label.Name = "StatusCaixa1Label"
        StatusCaixa1Label.Size = New System.Drawing.Size(75, 13)
        StatusCaixa1Label.TabIndex = 6
        StatusCaixa1Label.Text = "Status Caixa1:"
        '
        'OperadorAberCaixa1Label
        '
        OperadorAberCaixa1Label.AutoSize = True
        OperadorAberCaixa1Label.Location = New System.Drawing.Point(16, 129)
        OperadorAberCaixa1Label.Name = "OperadorAberCaixa1Label"
        OperadorAberCaixa1Label.Size = New System.Drawing.Size(114, 13)
        OperadorAberCaixa1Label.TabIndex = 8
        OperadorAberCaixa1Label.Text = "Operador Aber Caixa1:"
        '
        'SuprimentoCaixa1Label
        '
        SuprimentoCaixa1Label.AutoSize = True
        SuprimentoCaixa1Label.Location = New System.Drawing.Point(16, 155)
        SuprimentoCaixa1Label.Name = "SuprimentoCaixa1Label"
        SuprimentoCaixa1Label.Size = New System.Drawing.Size(98, 13)
        SuprimentoCaixa1Label.TabIndex = 10
        SuprimentoCaixa1Label.Text = "Suprimento Caixa1:"
        '
        'SangriaCaixa1Label
        '
        SangriaCaixa1Label.AutoSize = True
        SangriaCaixa1Label.Location = New System.Drawing.Point(16, 181)
        SangriaCaixa1Label.Name = "SangriaCaixa1Label"
        SangriaCaixa1Label.Size = New System.Drawing.Size(81, 13)
        SangriaCaixa1Label.TabIndex = 12
        SangriaCaixa1Label.Text = "Sangria Caixa1:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(481, 297)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 43)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(301, 297)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 43)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(167, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 40)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Informar Valor Sangria"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox1.Location = New System.Drawing.Point(176, 104)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(220, 46)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "0,00"
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        Me.Panel1.Location = New System.Drawing.Point(251, 374)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 10)
        Me.Panel1.TabIndex = 13
        '
        'TotalDeEntradasCaixa1TextBox
        '
        Me.TotalDeEntradasCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "TotalDeEntradasCaixa1", True))
        Me.TotalDeEntradasCaixa1TextBox.Location = New System.Drawing.Point(153, 22)
        Me.TotalDeEntradasCaixa1TextBox.Name = "TotalDeEntradasCaixa1TextBox"
        Me.TotalDeEntradasCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalDeEntradasCaixa1TextBox.TabIndex = 1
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
        'ControleCaixa1TextBox
        '
        Me.ControleCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "ControleCaixa1", True))
        Me.ControleCaixa1TextBox.Location = New System.Drawing.Point(153, 48)
        Me.ControleCaixa1TextBox.Name = "ControleCaixa1TextBox"
        Me.ControleCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.ControleCaixa1TextBox.TabIndex = 3
        '
        'DataAberCaixa1MaskedTextBox
        '
        Me.DataAberCaixa1MaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "DataAberCaixa1", True))
        Me.DataAberCaixa1MaskedTextBox.Location = New System.Drawing.Point(153, 74)
        Me.DataAberCaixa1MaskedTextBox.Name = "DataAberCaixa1MaskedTextBox"
        Me.DataAberCaixa1MaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DataAberCaixa1MaskedTextBox.TabIndex = 5
        '
        'StatusCaixa1TextBox
        '
        Me.StatusCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "StatusCaixa1", True))
        Me.StatusCaixa1TextBox.Location = New System.Drawing.Point(153, 100)
        Me.StatusCaixa1TextBox.Name = "StatusCaixa1TextBox"
        Me.StatusCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.StatusCaixa1TextBox.TabIndex = 7
        '
        'OperadorAberCaixa1TextBox
        '
        Me.OperadorAberCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.OperadorAberCaixa1TextBox.Location = New System.Drawing.Point(153, 126)
        Me.OperadorAberCaixa1TextBox.Name = "OperadorAberCaixa1TextBox"
        Me.OperadorAberCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.OperadorAberCaixa1TextBox.TabIndex = 9
        '
        'SuprimentoCaixa1TextBox
        '
        Me.SuprimentoCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SuprimentoCaixa1", True))
        Me.SuprimentoCaixa1TextBox.Location = New System.Drawing.Point(153, 152)
        Me.SuprimentoCaixa1TextBox.Name = "SuprimentoCaixa1TextBox"
        Me.SuprimentoCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.SuprimentoCaixa1TextBox.TabIndex = 11
        '
        'SangriaCaixa1TextBox
        '
        Me.SangriaCaixa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SangriaCaixa1", True))
        Me.SangriaCaixa1TextBox.Location = New System.Drawing.Point(153, 178)
        Me.SangriaCaixa1TextBox.Name = "SangriaCaixa1TextBox"
        Me.SangriaCaixa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.SangriaCaixa1TextBox.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(377, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "."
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
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(10, 297)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 43)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Zerar Sangrias"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox2.Location = New System.Drawing.Point(10, 216)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(621, 46)
        Me.TextBox2.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 40)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Informar Descrição Sangria"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Location = New System.Drawing.Point(12, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 40)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Operador"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label5.Location = New System.Drawing.Point(250, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "."
        '
        'Sangria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 387)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Name = "Sangria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sangria"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_CAIXA1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _OBSATODataSet As TelreRio._OBSATODataSet
    Friend WithEvents TAB_CAIXA1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_CAIXA1TableAdapter As TelreRio._OBSATODataSetTableAdapters.TAB_CAIXA1TableAdapter
    Friend WithEvents TableAdapterManager As TelreRio._OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents TotalDeEntradasCaixa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ControleCaixa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataAberCaixa1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents StatusCaixa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OperadorAberCaixa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuprimentoCaixa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SangriaCaixa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
