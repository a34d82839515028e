<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmNotaFiscal
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NomeEmitenteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNotaFiscal))
        Me._OBSATODataSet = New TelreRio._OBSATODataSet()
        Me.TAB_EMPRESABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAB_EMPRESATableAdapter = New TelreRio._OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter()
        Me.TableAdapterManager = New TelreRio._OBSATODataSetTableAdapters.TableAdapterManager()
        Me.LogoEmpresaPictureBox = New System.Windows.Forms.PictureBox()
        Me.NomeEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1NumeroNFe = New System.Windows.Forms.TextBox()
        Me.CheckBoxConsultaDup = New System.Windows.Forms.CheckBox()
        Me.ComboBoxTipoEstado = New System.Windows.Forms.ComboBox()
        Me.IndIeDestCmboBox = New System.Windows.Forms.ComboBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        NomeEmitenteLabel = New System.Windows.Forms.Label()
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoEmpresaPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeEmitenteLabel
        '
        NomeEmitenteLabel.AutoSize = True
        NomeEmitenteLabel.Location = New System.Drawing.Point(125, 9)
        NomeEmitenteLabel.Name = "NomeEmitenteLabel"
        NomeEmitenteLabel.Size = New System.Drawing.Size(145, 25)
        NomeEmitenteLabel.TabIndex = 2
        NomeEmitenteLabel.Text = "Nome Emitente:"
        '
        '_OBSATODataSet
        '
        Me._OBSATODataSet.DataSetName = "_OBSATODataSet"
        Me._OBSATODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAB_EMPRESABindingSource
        '
        Me.TAB_EMPRESABindingSource.DataMember = "TAB_EMPRESA"
        Me.TAB_EMPRESABindingSource.DataSource = Me._OBSATODataSet
        '
        'TAB_EMPRESATableAdapter
        '
        Me.TAB_EMPRESATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA1TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CAIXA4TableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Nothing
        Me.TableAdapterManager.TAB_EMPRESATableAdapter = Me.TAB_EMPRESATableAdapter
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
        'LogoEmpresaPictureBox
        '
        Me.LogoEmpresaPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TAB_EMPRESABindingSource, "LogoEmpresa", True))
        Me.LogoEmpresaPictureBox.Location = New System.Drawing.Point(8, 5)
        Me.LogoEmpresaPictureBox.Name = "LogoEmpresaPictureBox"
        Me.LogoEmpresaPictureBox.Size = New System.Drawing.Size(111, 92)
        Me.LogoEmpresaPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoEmpresaPictureBox.TabIndex = 2
        Me.LogoEmpresaPictureBox.TabStop = False
        '
        'NomeEmitenteTextBox
        '
        Me.NomeEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "NomeEmitente", True))
        Me.NomeEmitenteTextBox.Enabled = False
        Me.NomeEmitenteTextBox.Location = New System.Drawing.Point(130, 37)
        Me.NomeEmitenteTextBox.Name = "NomeEmitenteTextBox"
        Me.NomeEmitenteTextBox.Size = New System.Drawing.Size(496, 32)
        Me.NomeEmitenteTextBox.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(254, 181)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(111, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(153, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 25)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Clique para enviar a Nota Fiscal"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(3, 278)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Enviando a Nota Fiscal  Aguarde"
        Me.Label2.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 103)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(111, 85)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(577, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 29)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(526, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 25)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Sair"
        '
        'TextBox1NumeroNFe
        '
        Me.TextBox1NumeroNFe.Location = New System.Drawing.Point(130, 87)
        Me.TextBox1NumeroNFe.Name = "TextBox1NumeroNFe"
        Me.TextBox1NumeroNFe.Size = New System.Drawing.Size(180, 32)
        Me.TextBox1NumeroNFe.TabIndex = 10
        Me.TextBox1NumeroNFe.Text = "1"
        '
        'CheckBoxConsultaDup
        '
        Me.CheckBoxConsultaDup.AutoSize = True
        Me.CheckBoxConsultaDup.Location = New System.Drawing.Point(363, 89)
        Me.CheckBoxConsultaDup.Name = "CheckBoxConsultaDup"
        Me.CheckBoxConsultaDup.Size = New System.Drawing.Size(213, 29)
        Me.CheckBoxConsultaDup.TabIndex = 11
        Me.CheckBoxConsultaDup.Text = "Consulta Duplicidade"
        Me.CheckBoxConsultaDup.UseVisualStyleBackColor = True
        '
        'ComboBoxTipoEstado
        '
        Me.ComboBoxTipoEstado.FormattingEnabled = True
        Me.ComboBoxTipoEstado.Location = New System.Drawing.Point(8, 208)
        Me.ComboBoxTipoEstado.Name = "ComboBoxTipoEstado"
        Me.ComboBoxTipoEstado.Size = New System.Drawing.Size(111, 33)
        Me.ComboBoxTipoEstado.TabIndex = 12
        Me.ComboBoxTipoEstado.Text = "1"
        '
        'IndIeDestCmboBox
        '
        Me.IndIeDestCmboBox.FormattingEnabled = True
        Me.IndIeDestCmboBox.Items.AddRange(New Object() {"1", "2", "9"})
        Me.IndIeDestCmboBox.Location = New System.Drawing.Point(8, 247)
        Me.IndIeDestCmboBox.Name = "IndIeDestCmboBox"
        Me.IndIeDestCmboBox.Size = New System.Drawing.Size(111, 33)
        Me.IndIeDestCmboBox.TabIndex = 13
        Me.IndIeDestCmboBox.Text = "9"
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(482, 130)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(61, 58)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 14
        Me.PictureBox4.TabStop = False
        '
        'FrmNotaFiscal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(642, 364)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.IndIeDestCmboBox)
        Me.Controls.Add(Me.ComboBoxTipoEstado)
        Me.Controls.Add(Me.CheckBoxConsultaDup)
        Me.Controls.Add(Me.TextBox1NumeroNFe)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(NomeEmitenteLabel)
        Me.Controls.Add(Me.NomeEmitenteTextBox)
        Me.Controls.Add(Me.LogoEmpresaPictureBox)
        Me.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "FrmNotaFiscal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmNotaFiscal"
        Me.TopMost = True
        CType(Me._OBSATODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_EMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoEmpresaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _OBSATODataSet As _OBSATODataSet
    Friend WithEvents TAB_EMPRESABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_EMPRESATableAdapter As _OBSATODataSetTableAdapters.TAB_EMPRESATableAdapter
    Friend WithEvents TableAdapterManager As _OBSATODataSetTableAdapters.TableAdapterManager
    Friend WithEvents LogoEmpresaPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NomeEmitenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox1NumeroNFe As TextBox
    Friend WithEvents CheckBoxConsultaDup As CheckBox
    Friend WithEvents ComboBoxTipoEstado As ComboBox
    Friend WithEvents IndIeDestCmboBox As ComboBox
    Friend WithEvents PictureBox4 As PictureBox
End Class
